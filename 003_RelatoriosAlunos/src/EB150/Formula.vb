' Plain container of seven string properties, three of them initialized with default text.
Namespace Relatorios.Alunos.EB150

Public Class Formula
    Public Property IDRelatorio As String = "Eb150"
    Public Property AnoLetivo As String
    Public Property Disc_11 As String = "Standard"
    Public Property Disc_12 As String = "Standard"
    ''' <summary>
    ''' These last three have no initializer and stay Nothing until assigned.
    ''' </summary>
    Public Property NProcesso As String
    Public Property Nome As String
    Public Property Situacao As String

End Class

End Namespace
