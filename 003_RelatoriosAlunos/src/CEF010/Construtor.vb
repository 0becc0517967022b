' Holds report header values as plain settable properties with no validation: an identifier,
' school contact details and image, and a teacher name.
Namespace Relatorios.Alunos.CEF010
Public Class Construtor
    Public Property IDRelatorio As String
    Public Property NomeEscola As String
    Public Property MoradaEscola As String
    Public Property TelfEscola As String
    Public Property FaxEscola As String
    Public Property EmailEscola As String
    Public Property ImagemEscola As System.Drawing.Image
    Public Property NomeDocente As String
End Class
End Namespace
