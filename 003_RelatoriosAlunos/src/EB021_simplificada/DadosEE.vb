' Groups one person's name, contact, relationship, email, address and postal code as plain
' strings, with no formatting or validation.
Namespace Relatorios.Alunos.EB021_simplificada
    Public Class DadosEE
        Public Property NomeEE As String
        Public Property ContatoEE As String
        Public Property ParentescoEE As String
        Public Property EmailEE As String
        Public Property MoradaEE As String
        Public Property CodPostalEE As String
    End Class

End Namespace
