Namespace Relatorios.Alunos
Partial Class Subreport_ApenasGrafico
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents txtTitulo As Telerik.Reporting.HtmlTextBox
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtTitulo = New Telerik.reporting.HtmlTextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.reporting.Drawing.Unit.Cm(4.783100605010986R)
        Me.detail.KeepTogether = True
        Me.detail.Name = "detail"
        Me.detail.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.detail.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.reporting.Drawing.Unit.Cm(1.2170003652572632R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.ReportHeaderSection1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'txtTitulo
        '
        Me.txtTitulo.Location = New Telerik.reporting.Drawing.PointU(Telerik.reporting.Drawing.Unit.Cm(0R), Telerik.reporting.Drawing.Unit.Cm(0.6138754487037659R))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New Telerik.reporting.Drawing.SizeU(Telerik.reporting.Drawing.Unit.Cm(18.99989891052246R), Telerik.reporting.Drawing.Unit.Cm(0.6031249761581421R))
        Me.txtTitulo.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtTitulo.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.txtTitulo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTitulo.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtTitulo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTitulo.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTitulo.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTitulo.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTitulo.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitulo.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.txtTitulo.Style.Color = System.Drawing.Color.Black
        Me.txtTitulo.Style.Font.Bold = True
        Me.txtTitulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTitulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtTitulo.StyleName = ""
        Me.txtTitulo.Value = ""
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.Name = "SqlDataSource1"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.reporting.Drawing.Unit.Cm(0.9998994469642639R)
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'Subreport_ApenasGrafico
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "Subreport_TabelaCaracterizacaoDaTurma"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.reporting.Drawing.Unit.Mm(10R), Telerik.reporting.Drawing.Unit.Mm(5R), Telerik.reporting.Drawing.Unit.Mm(0R), Telerik.reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.reporting.Drawing.Unit.Point(2R)
        styleRule1.Style.Padding.Right = Telerik.reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
