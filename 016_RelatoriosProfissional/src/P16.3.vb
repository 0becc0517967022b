Partial Public Class P16
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart12()
        Dim group62 As New Telerik.Reporting.Group()
        Dim group As New Telerik.Reporting.Group()
        Dim descendantSelector2 As New Telerik.Reporting.Drawing.StyleRule()
        '
        'TextBox287
        '
        Me.TextBox287.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox287.StyleName = ""
        Me.TextBox287.Value = "M"
        '
        'TextBox288
        '
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9681249856948853R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox288.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox288.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox288.StyleName = ""
        Me.TextBox288.Value = "-  Média "
        '
        'TextBox289
        '
        Me.TextBox289.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(1.6001999378204346R))
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1891037225723267R), Telerik.Reporting.Drawing.Unit.Cm(0.499999463558197R))
        Me.TextBox289.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox289.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox289.Style.Color = System.Drawing.Color.Gray
        Me.TextBox289.Style.Font.Bold = True
        Me.TextBox289.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox289.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox289.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox289.StyleName = ""
        Me.TextBox289.Value = "Totais"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.9831186532974243R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeMod, Me.txtEmpresa, Me.txtEscolaLicenciada, Me.pbLogoRodape, Me.TextBox277, Me.TextBox278, Me.TextBox279})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pageFooterSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'txtNomeMod
        '
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.299999475479126R))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599899768829346R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNomeMod.Style.Font.Name = "Tahoma"
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtNomeMod.Value = ""
        '
        'txtEmpresa
        '
        Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.749791145324707R))
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEmpresa.Style.Font.Name = "Tahoma"
        Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtEmpresa.Value = ""
        '
        'txtEscolaLicenciada
        '
        Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(1.2524994611740112R))
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEscolaLicenciada.Style.Font.Name = "Tahoma"
        Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtEscolaLicenciada.Value = ""
        '
        'pbLogoRodape
        '
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.299999475479126R))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.949999988079071R))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'TextBox277
        '
        Me.TextBox277.Anchoring = CType((((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom) _
            Or Telerik.Reporting.AnchoringStyles.Left) _
            Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.TextBox277.Format = "{0:t}"
        Me.TextBox277.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.55875015258789R), Telerik.Reporting.Drawing.Unit.Cm(0.9833185076713562R))
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.412487030029297R), Telerik.Reporting.Drawing.Unit.Cm(0.5831186771392822R))
        Me.TextBox277.Style.Font.Name = "Tahoma"
        Me.TextBox277.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox277.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox277.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox277.Value = "= Now()"
        '
        'TextBox278
        '
        Me.TextBox278.Anchoring = CType((((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom) _
            Or Telerik.Reporting.AnchoringStyles.Left) _
            Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.TextBox278.Format = "{0:d}"
        Me.TextBox278.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.558549880981445R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.414506912231445R), Telerik.Reporting.Drawing.Unit.Cm(0.5831186771392822R))
        Me.TextBox278.Style.Font.Name = "Tahoma"
        Me.TextBox278.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox278.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox278.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox278.Value = "= Now()"
        '
        'TextBox279
        '
        Me.TextBox279.Anchoring = CType((((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom) _
            Or Telerik.Reporting.AnchoringStyles.Left) _
            Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.TextBox279.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.290559768676758R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.677932739257812R), Telerik.Reporting.Drawing.Unit.Cm(0.5831186771392822R))
        Me.TextBox279.Style.Font.Name = "Tahoma"
        Me.TextBox279.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox279.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox279.Value = "Impresso em:"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(P16.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'P16
        '
        Me.DataSource = Me.ObjectDataSource1
        group62.GroupFooter = Me.groupFooterSection1
        group62.GroupHeader = Me.groupHeaderSection1
        group62.Name = "group62"
        group.GroupFooter = Me.groupFooterSection
        group.GroupHeader = Me.groupHeaderSection
        group.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group62, group})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "RelatorioP16"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        descendantSelector2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        descendantSelector2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        descendantSelector2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {descendantSelector2})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(276.99798583984375R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
