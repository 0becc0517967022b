' Holds plain string header fields for a report; values such as Ano and Perido stay unparsed text.
Namespace Relatorios.Alunos.EB162
Public Class Construtor
    Public Property Certificacao As String
    Public Property Ano As String
    Public Property Turma As String
    Public Property Perido As String
    Public Property AnoLetivo As String
    Public Property Disciplina As String

End Class
End Namespace
