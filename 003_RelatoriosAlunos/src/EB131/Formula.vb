Namespace Relatorios.Alunos.EB131
''' <summary>
''' The traineeship protocol: its number, the two parties, place and date, and the clauses the
''' detail band prints one by one.
''' </summary>
Public Class Formula
    Public Property IDRelatorio As String
    Public Property Localidade As String
    Public Property Data As String
    Public Property PrimeiroOutorgante As String
    Public Property SegundoOutorgante As String
    Public Property Clausulas As New List(Of ItemClausula)

    Public Class ItemClausula
        Public Property Clausula As String
        Public Property Titulo As String
        Public Property Descricao As String
    End Class
End Class
End Namespace
