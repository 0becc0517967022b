' Holds one EB123 student report: school year, subject, class, student, a list of difficulties,
' and free-text report and opinion fields.
Namespace Relatorios.Alunos.EB123


    Public Class Formula

        Property IDRelatorio As String = "EB123"
        Property AnoLetivo As String
        Property Disciplina As String
        Property NomeTurma As String
        Property Aluno As String


        ''' <summary>
        ''' Each new instance starts with all three texts set to "Standard".
        ''' </summary>
        Public Class Dificuldade
            Property NomeDificuldade As String = "Standard"
            Property DescricaoDificuldade As String = "Standard"
            Property Obs As String = "Standard"
        End Class


        ''' <summary>
        ''' Has no initializer, so it is Nothing until a list is assigned.
        ''' </summary>
        Property Dificuladades As List(Of Dificuldade)
        Property RelatorioDocente As String
        Property ParecerDT As String
        Property ParecerOrgaoGestao As String
    End Class
End Namespace
