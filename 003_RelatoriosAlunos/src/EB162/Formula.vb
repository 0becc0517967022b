' Plain data holder for one student report row; every property is an auto-implemented String with
' no validation, so values stay exactly as assigned, including Nothing.
Namespace Relatorios.Alunos.EB162
Public Class Formula
    Public Property Certificacao As String
    Public Property Ano As String
    Public Property Turma As String
    Public Property Perido As String
    Public Property NProcesso As String
    Public Property NMatricula As String
    ''' <summary>
    ''' Habil_10 through Habil_12 are three separate properties rather than a collection, so another
    ''' one needs a new property.
    ''' </summary>
    Public Property Habil_10 As String
    Public Property Habil_11 As String
    Public Property Habil_12 As String
    Public Property Nome As String
    Public Property Matric_1 As String
    Public Property Matric_2 As String
    Public Property AnoLetivo As String
    Public Property Disciplina As String
End Class
End Namespace
