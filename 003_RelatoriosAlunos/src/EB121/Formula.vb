' Carries one set of values for report EB121, all kept as strings, with defaults set on
' construction and the rest left for callers to fill.
Namespace Relatorios.Alunos.EB121

    Public Class Formula

        ''' <summary>
        ''' A new instance starts with the identifier EB121 and both layout choices set to Standard
        ''' until a caller overwrites them.
        ''' </summary>
        Public Sub New()
            IDRelatorio = "EB121"
            Relatorio = "Standard"
            Anexos = "Standard"
        End Sub

        Public Property IDRelatorio As String
        Public Property Relatorio As String
        Public Property Anexos As String

        Public Property DescricaoDificuldade As String
        Public Property NomeDificuldade As String

        Public Property AnoLetivo As String
        Public Property Ano As String
        Public Property Periodo As String
        Public Property Turma As String
        Public Property NomeDisciplina As String
        Public Property TituloDocente As String
        Public Property CicloEnsino As String
        Public Property NomeAluno As String
        ''' <summary>
        ''' Lesson counts are strings, so nothing here parses or checks them.
        ''' </summary>
        Public Property AulasAssistidas As String
        Public Property AulasDadas As String


    End Class

End Namespace
