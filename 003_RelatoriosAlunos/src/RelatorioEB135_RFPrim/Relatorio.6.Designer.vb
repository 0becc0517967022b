Namespace Relatorios.Alunos.RelatorioEB135_RFPrim
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    #Region "Component Designer generated code"
    Private Sub InitializeComponentPart14()
        Dim group31 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group32 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group33 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group34 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group35 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group36 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group37 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group38 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group39 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group26 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group27 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMoradaEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.4985418319702148R), Telerik.Reporting.Drawing.Unit.Cm(1.1377083063125610R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4997997283935547R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.4985418319702148R), Telerik.Reporting.Drawing.Unit.Cm(0.63499999046325684R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4997997283935547R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.998795509338379R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0029325485229492R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.Value = ""
        '
        'TextBox293
        '
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543R), Telerik.Reporting.Drawing.Unit.Cm(0.7672916650772095R))
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.2002005577087402R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoCentral, Me.TextBox4, Me.txtNomeEscola, Me.TextBox3, Me.TextBox2})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'TextBox76
        '
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox76.StyleName = ""
        '
        'TextBox301
        '
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.TextBox301.StyleName = ""
        '
        'TextBox302
        '
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox302.StyleName = ""
        '
        'TextBox300
        '
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox300.StyleName = ""
        '
        'TextBox306
        '
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.TextBox306.StyleName = ""
        '
        'TextBox307
        '
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.TextBox307.StyleName = ""
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        group31.GroupFooter = Me.groupFooterSection
        group31.GroupHeader = Me.groupHeaderSection
        group31.Name = "group37"
        group32.GroupFooter = Me.groupFooterSection1
        group32.GroupHeader = Me.groupHeaderSection1
        group32.Name = "group38"
        group33.GroupFooter = Me.groupFooterSection2
        group33.GroupHeader = Me.groupHeaderSection2
        group33.Name = "group39"
        group34.GroupFooter = Me.groupFooterSection3
        group34.GroupHeader = Me.groupHeaderSection3
        group34.Name = "group40"
        group35.GroupFooter = Me.groupFooterSection4
        group35.GroupHeader = Me.groupHeaderSection4
        group35.Name = "group41"
        group36.GroupFooter = Me.groupFooterSection5
        group36.GroupHeader = Me.groupHeaderSection5
        group36.Name = "group42"
        group37.GroupFooter = Me.groupFooterSection6
        group37.GroupHeader = Me.groupHeaderSection6
        group37.Name = "group43"
        group38.GroupFooter = Me.groupFooterSection7
        group38.GroupHeader = Me.groupHeaderSection7
        group38.Name = "group44"
        group39.GroupFooter = Me.groupFooterSection8
        group39.GroupHeader = Me.groupHeaderSection8
        group39.Name = "group45"
        group26.GroupFooter = Me.groupFooterSection9
        group26.GroupHeader = Me.groupHeaderSection9
        group26.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group26.Name = "group47"
        group27.GroupFooter = Me.groupFooterSection10
        group27.GroupHeader = Me.groupHeaderSection10
        group27.Name = "group46"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group31, group32, group33, group34, group35, group36, group37, group38, group39, group26, group27})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection2, Me.groupFooterSection2, Me.groupHeaderSection3, Me.groupFooterSection3, Me.groupHeaderSection4, Me.groupFooterSection4, Me.groupHeaderSection5, Me.groupFooterSection5, Me.groupHeaderSection6, Me.groupFooterSection6, Me.groupHeaderSection7, Me.groupFooterSection7, Me.groupHeaderSection8, Me.groupFooterSection8, Me.groupHeaderSection9, Me.groupFooterSection9, Me.groupHeaderSection10, Me.groupFooterSection10, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "Relatorio_EB135"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule2})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.001728057861328R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    #End Region

End Class
End Namespace
