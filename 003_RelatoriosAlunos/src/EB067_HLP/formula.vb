' Plain data holder with string fields describing a class, a timetable as a list of rows with one
' subject per weekday column, and a Boolean flag.
Namespace Relatorios.Alunos.EB067_HLP

Public Class Formula
    Public Enum TipoRelatorio
        ComSabado
        SemSabado
    End Enum
    Public Property Ensino As String
    Public Property AnoLetivo As String
    Public Property AnoEscolar As String
    Public Property Turma As String
    Public Property Professor As String ' Coordenador da Turma
    Public Property DiretorTurma As String

    ''' <summary>
    ''' Starts as an empty list, so rows can be added to a new instance right away.
    ''' </summary>
    Public Property Horario As New List(Of DiaHorario)
    ''' <summary>
    ''' One row per time slot: Horas labels it and each other property holds that slot's entry for
    ''' one day.
    ''' </summary>
    Public Class DiaHorario
        Public Property Horas As String
        Public Property Disciplina_2feira As String
        Public Property Disciplina_3feira As String
        Public Property Disciplina_4feira As String
        Public Property Disciplina_5feira As String
        Public Property Disciplina_6feira As String
        Public Property Disciplina_sabado As String
    End Class
    Public Property ComFinanciamento As Boolean

End Class


End Namespace
