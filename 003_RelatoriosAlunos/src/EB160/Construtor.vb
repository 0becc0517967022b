' Holds the identifying text for one report, such as year, school year, class name, school name
' and report ID, as plain strings with no validation or logic.
Namespace Relatorios.Alunos.EB160
    Public Class Construtor
        Public Property Ano As String
        Public Property AnoLetivo As String
        Public Property DTNome As String
        Public Property NomeTurma As String
        Public Property NomeEscola As String
        Public Property IDRelatorio As String
    End Class
End Namespace
