' Data holder for one report, with a fixed identifier, two year fields and a list of book entries
' stored as text.
Namespace Relatorios.Alunos.EB135_Manuais
Public Class Formula
    Public Property IDRelatorio As String = "EB135M"
    Public Property AnoLetivo As String
    Public Property Ano As String
    ''' <summary>
    ''' Starts as an empty list, so callers can add entries directly.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)
    Public Class Dados
        Public Property Preco As String
        Public Property Disciplina As String
        Public Property Titulo As String
        Public Property ISBN As String
        Public Property Autores As String
    End Class
End Class
End Namespace
