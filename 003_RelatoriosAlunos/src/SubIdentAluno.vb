' Telerik report showing one student's identification details. The caller constructs it, then
' hands a single Formula object to SetFormula, which becomes the report's data source.
Namespace Relatorios.Alunos
Partial Public Class SubIdentAluno
    Inherits Telerik.Reporting.Report

    Friend Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Assigns the object itself as DataSource, so a later call replaces the earlier data.
    ''' </summary>
    Friend Sub SetFormula(ByVal data As Formula)
        Me.DataSource = data
    End Sub

    ''' <summary>
    ''' Every field is a String, so the caller must format dates and numbers beforehand.
    ''' </summary>
    Public Class Formula
        Public Property NomeAluno As String
        Public Property DataNascimento As String
        Public Property NumBI As String
        Public Property DataValidade As String
        Public Property NISS As String
        Public Property NIF As String
        Public Property Naturalidade As String
        Public Property NomePai As String
        Public Property NomeMae As String
        Public Property ResidenciaAluno As String
        Public Property CodigoPostal4 As String
        Public Property CodigoPostal3 As String
        Public Property TelefoneAluno As String
        Public Property Email As String
    End Class

End Class
End Namespace
