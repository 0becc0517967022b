' Plain data holder with three string properties and no validation.
Namespace Relatorios.Alunos.CEF003_CertificadoComNotas
Public Class Modulo
    Public Property Numero As String
    Public Property Modulo As String
    Public Property Nota As String
End Class
End Namespace
