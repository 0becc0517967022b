' Adds name, hours and days to the inherited Construtor properties, all kept as unvalidated
' strings.
Namespace Relatorios.Alunos.CEF006
Public Class Formula
    Inherits Construtor
    Public Property Nome As String
    Public Property Horas As String
    Public Property Dias As String
End Class
End Namespace
