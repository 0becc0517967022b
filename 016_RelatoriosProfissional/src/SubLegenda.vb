''' <summary>
''' A titled legend: one line for each abbreviation used in the report and what it stands for.
''' </summary>
Partial Public Class SubLegenda
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Class Legenda
        Public Property Sigla As String
        Public Property Descricao As String
    End Class

    Public Sub SetLegenda(ByVal titulo As String, ByVal legendas As List(Of Legenda))
        txtTitulo.Value = titulo
        DataSource = legendas
    End Sub

End Class
