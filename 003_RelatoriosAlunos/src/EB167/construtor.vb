' Carries only the school year and class name, both as strings.
Namespace Relatorios.Alunos.EB167
Public Class Construtor
    Public Property AnoLetivo As String
    Public Property NomeTurma As String


End Class
End Namespace
