' Subreport of EB209_RTP_PEI_PIT and EB209e (no file held it): a signature block, its title, one
' line for each name that signs and the date, a plain layout.
Namespace Relatorios.Alunos
Public Class SubDL54_Assinaturas
    Inherits Telerik.Reporting.Report

    Private ReadOnly txtTitulo As New Telerik.Reporting.TextBox With {.Name = "txtTitulo"}
    Private ReadOnly txtData As New Telerik.Reporting.TextBox With {.Name = "txtData"}

    Public Sub New()
        Dim cabecalho As New Telerik.Reporting.ReportHeaderSection With {.Name = "reportHeaderSection1"}
        cabecalho.Items.Add(txtTitulo)
        Dim detail As New Telerik.Reporting.DetailSection With {.Name = "detail"}
        detail.Items.Add(New Telerik.Reporting.TextBox With {.Name = "txtNome", .Value = "= ReportItem.DataObject"})
        Dim rodape As New Telerik.Reporting.ReportFooterSection With {.Name = "reportFooterSection1"}
        rodape.Items.Add(txtData)
        Items.AddRange(New Telerik.Reporting.ReportItemBase() {cabecalho, detail, rodape})
    End Sub

    ''' <summary>
    ''' daEspacoTop and isNextToTabela place the block on the page; the plain layout has one place.
    ''' </summary>
    Public Sub SetToReport(dados As List(Of String), titulo As String, data As String, daEspacoTop As Boolean, isNextToTabela As Boolean)
        txtTitulo.Value = titulo
        txtData.Value = data
        DataSource = dados
    End Sub
End Class
End Namespace
