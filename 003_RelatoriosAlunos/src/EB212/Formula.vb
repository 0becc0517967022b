Namespace Relatorios.Alunos.EB212
''' <summary>
''' The regulation: its number, place and date, and the clauses the detail band prints one by one.
''' </summary>
Public Class Formula
    Public Property IDRelatorio As String
    Public Property Localidade As String
    Public Property Data As String
    Public Property Regulamentos As New List(Of ItemClausula)

    Public Class ItemClausula
        Public Property Clausula As String
        Public Property Titulo As String
        Public Property Descricao As String
    End Class
End Class
End Namespace
