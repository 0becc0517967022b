Partial Class P019
    Inherits Telerik.Reporting.Report


    'A linha de código a seguir é exigida pelo Designer of Telerik Reporting
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    'O código a seguir é exigido pelo Telerik Reporting Designer
    'Pode ser modificado utilizando o Telerik Reporting Designer
    'NÃO o modifique usando o editor de código.
    Private Sub InitializeComponent()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim instanceReportSource As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim picturewatermark1 As Telerik.Reporting.Drawing.PictureWatermark = New Telerik.Reporting.Drawing.PictureWatermark()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.Relatorio2 = New Relatorios.Profissional._SubP019.Relatorio()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.POPH = New Telerik.Reporting.PictureBox()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.txtCargoServicosAdm = New Telerik.Reporting.TextBox()
        Me.Shape8 = New Telerik.Reporting.Shape()
        Me.Shape7 = New Telerik.Reporting.Shape()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.Escola = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.txtTitle = New Telerik.Reporting.TextBox()
        Me.txtLocalidadeDiaMesAno = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.txtCargoDirecao = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.txtClassificacaoFinalCurso = New Telerik.Reporting.TextBox()
        Me.SubReport1 = New Telerik.Reporting.SubReport()
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.POPH1 = New Telerik.Reporting.PictureBox()
        CType(Me.Relatorio2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Relatorio2
        '
        Me.Relatorio2.Name = "Relatorio_SubP019"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.69771587848663330R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.After
        Me.groupFooterSection.Style.Visible = False
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.3999998569488525R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.POPH})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = False
        Me.groupHeaderSection.Style.Visible = True
        '
        'POPH
        '
        Me.POPH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.299165725708008R), Telerik.Reporting.Drawing.Unit.Cm(0.70000010728836060R))
        Me.POPH.Name = "POPH"
        Me.POPH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.2550005912780762R), Telerik.Reporting.Drawing.Unit.Cm(1.7000001668930054R))
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.80228394269943240R)
        Me.groupFooterSection1.Name = "groupFooterSection1"
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(23.600000381469727R)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        Me.groupHeaderSection1.PageBreak = Telerik.Reporting.PageBreak.After
        '
        'Table1
        '
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(19.0R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(23.600000381469727R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.Panel1)
        tableGroup.Name = "tableGroup"
        Me.Table1.ColumnGroups.Add(tableGroup)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(-6.6757216643509313E-08R))
        Me.Table1.Name = "Table1"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailTableGroup)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(23.600000381469727R))
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCargoServicosAdm, Me.Shape8, Me.Shape7, Me.HtmlTextBox1, Me.Escola, Me.TextBox11, Me.txtTitle, Me.txtLocalidadeDiaMesAno, Me.TextBox2, Me.txtCargoDirecao, Me.TextBox10})
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(23.600000381469727R))
        Me.Panel1.StyleName = ""
        '
        'txtCargoServicosAdm
        '
        Me.txtCargoServicosAdm.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(21.099998474121094R))
        Me.txtCargoServicosAdm.Name = "txtCargoServicosAdm"
        Me.txtCargoServicosAdm.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.60000050067901611R))
        Me.txtCargoServicosAdm.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCargoServicosAdm.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCargoServicosAdm.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCargoServicosAdm.Value = ""
        '
        'Shape8
        '
        Me.Shape8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.299164772033691R), Telerik.Reporting.Drawing.Unit.Cm(22.819793701171875R))
        Me.Shape8.Name = "Shape8"
        Me.Shape8.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.3999991416931152R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        '
        'Shape7
        '
        Me.Shape7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(22.819793701171875R))
        Me.Shape7.Name = "Shape7"
        Me.Shape7.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.3999991416931152R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        '
        'HtmlTextBox1
        '
        Me.HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(8.80000114440918R))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.399900436401367R), Telerik.Reporting.Drawing.Unit.Cm(4.3999986648559570R))
        Me.HtmlTextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.HtmlTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.HtmlTextBox1.Value = ""
        '
        'Escola
        '
        Me.Escola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(6.5000004768371582R))
        Me.Escola.Name = "Escola"
        Me.Escola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.399900436401367R), Telerik.Reporting.Drawing.Unit.Cm(0.60000050067901611R))
        Me.Escola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.Escola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Escola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Escola.Value = ""
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.299164772033691R), Telerik.Reporting.Drawing.Unit.Cm(22.95208168029785R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.36750823259353638R))
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox11.Value = "(assinatura e selo branco)"
        '
        'txtTitle
        '
        Me.txtTitle.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(1.7000004053115845R))
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R))
        Me.txtTitle.Style.Color = System.Drawing.Color.Gray
        Me.txtTitle.Style.Font.Bold = True
        Me.txtTitle.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(32.0R)
        Me.txtTitle.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitle.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitle.Value = ""
        '
        'txtLocalidadeDiaMesAno
        '
        Me.txtLocalidadeDiaMesAno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(17.59999656677246R))
        Me.txtLocalidadeDiaMesAno.Name = "txtLocalidadeDiaMesAno"
        Me.txtLocalidadeDiaMesAno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.399900436401367R), Telerik.Reporting.Drawing.Unit.Cm(0.60000050067901611R))
        Me.txtLocalidadeDiaMesAno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtLocalidadeDiaMesAno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtLocalidadeDiaMesAno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLocalidadeDiaMesAno.Value = ""
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(3.7000000476837158R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.399900436401367R), Telerik.Reporting.Drawing.Unit.Cm(0.60000050067901611R))
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "Nível Secundário de Educação"
        '
        'txtCargoDirecao
        '
        Me.txtCargoDirecao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.299164772033691R), Telerik.Reporting.Drawing.Unit.Cm(21.099998474121094R))
        Me.txtCargoDirecao.Name = "txtCargoDirecao"
        Me.txtCargoDirecao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.60000050067901611R))
        Me.txtCargoDirecao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCargoDirecao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCargoDirecao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCargoDirecao.Value = ""
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(22.95208168029785R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.36750823259353638R))
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox10.Value = "(assinatura e selo branco)"
        '
        'groupFooterSection2
        '
        Me.groupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(23.867704391479492R)
        Me.groupFooterSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtClassificacaoFinalCurso, Me.SubReport1})
        Me.groupFooterSection2.Name = "groupFooterSection2"
        '
        'txtClassificacaoFinalCurso
        '
        Me.txtClassificacaoFinalCurso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4022916555404663R), Telerik.Reporting.Drawing.Unit.Cm(0.36770766973495483R))
        Me.txtClassificacaoFinalCurso.Name = "txtClassificacaoFinalCurso"
        Me.txtClassificacaoFinalCurso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.099998474121094R), Telerik.Reporting.Drawing.Unit.Cm(0.41980048990249634R))
        Me.txtClassificacaoFinalCurso.Style.Font.Bold = True
        Me.txtClassificacaoFinalCurso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtClassificacaoFinalCurso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtClassificacaoFinalCurso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtClassificacaoFinalCurso.Value = ""
        '
        'SubReport1
        '
        Me.SubReport1.KeepTogether = False
        Me.SubReport1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4022916555404663R), Telerik.Reporting.Drawing.Unit.Cm(1.4777052402496338R))
        Me.SubReport1.Name = "SubReport1"
        instanceReportSource.ReportDocument = Me.Relatorio2
        Me.SubReport1.ReportSource = instanceReportSource
        Me.SubReport1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.597606658935547R), Telerik.Reporting.Drawing.Unit.Cm(0.70000249147415161R))
        '
        'groupHeaderSection2
        '
        Me.groupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5000029802322388R)
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        Me.groupHeaderSection2.PrintOnEveryPage = True
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229320943355560R)
        Me.detail.Name = "detail"
        Me.detail.PageBreak = Telerik.Reporting.PageBreak.None
        Me.detail.Style.Visible = False
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Profissional.P019b.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.569999933242798R)
        Me.PageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.POPH1})
        Me.PageFooterSection1.Name = "PageFooterSection1"
        '
        'POPH1
        '
        Me.POPH1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.744997024536133R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.POPH1.Name = "POPH1"
        Me.POPH1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.2550005912780762R), Telerik.Reporting.Drawing.Unit.Cm(1.7000001668930054R))
        '
        'P019
        '
        Me.DataSource = Me.ObjectDataSource1
        group1.GroupFooter = Me.groupFooterSection
        group1.GroupHeader = Me.groupHeaderSection
        group1.Name = "group2"
        group3.GroupFooter = Me.groupFooterSection1
        group3.GroupHeader = Me.groupHeaderSection1
        group3.Name = "group1"
        group2.GroupFooter = Me.groupFooterSection2
        group2.GroupHeader = Me.groupHeaderSection2
        group2.Name = "group3"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1, group3, group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection2, Me.groupFooterSection2, Me.detail, Me.PageFooterSection1})
        Me.Name = "RelatorioCERTIFICADO_P019"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        picturewatermark1.Image = "= GetWatermark(PageNumber, PageCount)"
        picturewatermark1.Opacity = 1.0R
        picturewatermark1.Position = Telerik.Reporting.Drawing.WatermarkPosition.Front
        picturewatermark1.PrintOnFirstPage = True
        picturewatermark1.PrintOnLastPage = True
        Me.PageSettings.Watermarks.Add(picturewatermark1)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me.Relatorio2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents txtCargoServicosAdm As Telerik.Reporting.TextBox
    Friend WithEvents Shape8 As Telerik.Reporting.Shape
    Friend WithEvents Shape7 As Telerik.Reporting.Shape
    Friend WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents Escola As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitle As Telerik.Reporting.TextBox
    Friend WithEvents txtLocalidadeDiaMesAno As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents txtCargoDirecao As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents txtClassificacaoFinalCurso As Telerik.Reporting.TextBox
    Friend WithEvents SubReport1 As Telerik.Reporting.SubReport
    Friend WithEvents Relatorio2 As Relatorios.Profissional._SubP019.Relatorio
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    Public WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection2 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents POPH As Telerik.Reporting.PictureBox
    Friend WithEvents POPH1 As Telerik.Reporting.PictureBox
End Class
