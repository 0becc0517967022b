' Holds the data for one schedule report as plain string properties. Construtor carries the header
' and legend values, and Formula inherits them and adds a list of CronogramaLinha rows.
Namespace P105_CronogramaDisciplinas

    Public Class Construtor

        ''' <summary>
        ''' Every new instance starts with this default unless a caller overwrites it.
        ''' </summary>
        Public Property NomeMod As String = "P105"

        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property AnoLetivo As String

        Public Property Docente As String
        Public Property Disciplina As String

        Public Property NomeTurma As String

        Public Property LegendaTemposCurriculares As String
        Public Property LegendaTemposDados As String
        Public Property LegendaTemposFaltam As String

    End Class

    Public Class Formula
        Inherits Construtor

        Public Class CronogramaLinha
            Public Property Disciplina As String

            Public Property Docente As String

            ''' <summary>
            ''' Stored as strings, so callers must convert them before summing or comparing.
            ''' </summary>
            Public Property TemposCurriculares As String
            Public Property TemposDados As String
            Public Property TemposFalta As String

            Public Property DataInicio As String
            Public Property DataFim As String

            Public Property AulasCriar As String
        End Class

        ''' <summary>
        ''' Created empty with each instance, so it is Nothing only if reassigned.
        ''' </summary>
        Public Property Cronograma As New List(Of CronogramaLinha)

    End Class

End Namespace
