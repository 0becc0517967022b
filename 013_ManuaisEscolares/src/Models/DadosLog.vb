' Carries one log entry: the initial value, the changes, and an optional attached file as bytes
' with its name, defaulting to an empty name and no content.
Namespace Models
Public Class DadosLog

    Public Property ValorInicial As String
    Public Property Alteracoes As String
    Public Property Ficheiro() As Byte()
    Public Property NomeFicheiro As String

    Public Sub New(ValorInicial As String, Alteracoes As String, Optional NomeFicheiro As String = "", Optional Ficheiro() As Byte = Nothing)
        Me.ValorInicial = ValorInicial
        Me.Alteracoes = Alteracoes
        Me.Ficheiro = Ficheiro
        Me.NomeFicheiro = NomeFicheiro
    End Sub

End Class
End Namespace
