' Prepares a Telerik report from a Dados object. The constructor sums the daily and total amounts
' of every Linha row into the Dados totals, applies the header image, and binds the whole object
' as the report's data source. Callers must fill LstDados before constructing the report, because
' the totals are computed only once, at that point.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Imports System.Linq

Partial Public Class MapaAjudasCusto
    Inherits Telerik.Reporting.Report

    Public Sub New(ByVal data As MapaAjudasCusto.Dados)
        InitializeComponent()

        ' These sums overwrite any totals the caller set. For example, rows with ValorDiario 10.50
        ' and 4.50 give TotalValorDiario 15.00.
        data.TotalValorDiario = data.LstDados.Sum(Function(x) x.ValorDiario)
        data.TotalValorTotal = data.LstDados.Sum(Function(x) x.ValorTotal)

        Utils.ConfigureHeaderImage(Me, data.ImgCabecalho)

        ' The object is bound after the totals are set, so the report reads the computed sums.
        Me.DataSource = data
    End Sub

    Public Class Dados
        Public Property ImgCabecalho As System.Drawing.Image
        Public Property NomeEscola As String
        Public Property DataImpresso As String
        Public Property IDRelatorio As String
        Public Property MoradaEscola As String
        Public Property TelefoneEscola As String
        Public Property EmailEscola As String

        Public Property AnoMes As String

        Public Property LstDados As List(Of Linha)

        Public Property TotalValorDiario As Decimal
        Public Property TotalValorTotal As Decimal

        Public Sub New()
            ' Starting with an empty list makes both constructor sums return zero instead of
            ' failing.
            LstDados = New List(Of Linha)

            LstDados = New List(Of Linha)
        End Sub

        Public Class Linha
            Public Property Nome As String
            Public Property Datas As String

            Public Property LocalSaidaDestino As String

            Public Property TipoDeslocacao As String
            Public Property Percentagem As String
            Public Property ValorDiario As Decimal
            Public Property ValorTotal As Decimal
            Public Property Estado As String
            Public Property Pagamento As String
        End Class

    End Class

End Class
