' Carries one EB139 report's data: an identifier, two header strings and a list of Dados rows
' whose fields, dates included, are all plain strings.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.EB139
Public Class Formula


    Public Property IDRelatorio As String = "EB139"
    Public Property AnoLetivo As String

    Public Property AnoTurma As String

    ''' <summary>
    ''' Created empty with each instance, so rows can be added without a null check.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)


    Public Class Dados
        Public Property NProcesso As String
        Public Property Nome As String
        Public Property DataNascimento As String
        Public Property NumBI As String
        Public Property NumNIF As String
        Public Property NumUtente As String
        Public Property NumSS As String
        Public Property NumNib As String
    End Class

End Class
End Namespace
