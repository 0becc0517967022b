' Carries identification data for the SEC011 report as plain settable properties, with no logic or
' validation.
Namespace Relatorios.Alunos.SEC011
Public Class Formula

    Public Property Foto As System.Drawing.Image
    Public Property Curso As String
    Public Property Naturalidade As String
    ''' <summary>
    ''' The date is kept as a String, so whoever fills it decides its format.
    ''' </summary>
    Public Property DataNascimento As String
    Public Property NomeAluno As String
    Public Property NomePai As String
    Public Property NomeMae As String
    Public Property NumBI As String
    Public Property NumProcesso As String
    Public Property TipoDocIdent As String
End Class
End Namespace
