''' <summary>
''' The small table an indicator of P125_Moita shows in place of its observations.
''' </summary>
Partial Public Class SubTabelaP087
    Inherits Telerik.Reporting.Report

    Public Sub New(ByVal linhasTabela As List(Of Formula))
        InitializeComponent()
        DataSource = linhasTabela
    End Sub

    Public Class Formula
        Public Property Descricao As String
        Public Property Valor As String
    End Class

End Class
