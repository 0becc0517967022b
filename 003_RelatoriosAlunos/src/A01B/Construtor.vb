' Holds the plain string values for one report header, which the Relatorio constructor copies into
' its text boxes and its period line.
Namespace Relatorios.Alunos.A01B

Public Class Construtor
    Public Property IDRelatorio As String
    Public Property NomeCurso As String
    Public Property AnoLetivo As String
    Public Property Ano As String
    Public Property Periodo As String
    Public Property Turma As String
    Public Property Alineas As String
    Public Property NomeEscola As String
End Class
End Namespace
