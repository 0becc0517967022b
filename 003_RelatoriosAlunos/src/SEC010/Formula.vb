' Carries seventeen string values, each Nothing until assigned, with no validation or logic of its
' own.
Namespace Relatorios.Alunos.SEC010
Public Class Formula
    Public Property Ano As String
    Public Property AnoLetivo As String
    Public Property CicloEnsino As String
    Public Property Concelho As String
    Public Property Freguesia As String
    Public Property Curso As String
    Public Property Naturalidade As String
    ''' <summary>
    ''' Kept as a String, so no date parsing or format check happens here.
    ''' </summary>
    Public Property DataNascimento As String
    Public Property NomeAluno As String
    Public Property NomePai As String
    Public Property NomeMae As String
    ''' <summary>
    ''' Number fields are strings, so leading zeros survive and no range check applies.
    ''' </summary>
    Public Property NumBI As String
    Public Property NumProcesso As String
    Public Property Num_Ordem As String
    Public Property NumMatricula As String
    Public Property NumTelefone As String
    Public Property Turma As String
End Class
End Namespace
