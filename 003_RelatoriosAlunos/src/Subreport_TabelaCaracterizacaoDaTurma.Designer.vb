Namespace Relatorios.Alunos
Partial Class Subreport_TabelaCaracterizacaoDaTurma
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TableComColunaNumero As Telerik.Reporting.Table
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents txtTituloPercentagem As Telerik.Reporting.TextBox
    Friend WithEvents TableSemColunaNumero As Telerik.Reporting.Table
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents txtTituloPercentagem2 As Telerik.Reporting.TextBox
    Friend WithEvents Graph1 As Telerik.Reporting.Graph
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Private Sub InitializeComponent()
        Dim group As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtTituloPercentagem = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtTituloPercentagem2 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Graph1 = New Telerik.Reporting.Graph()
        Me.TableComColunaNumero = New Telerik.Reporting.Table()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TableSemColunaNumero = New Telerik.Reporting.Table()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0293617248535156R), Telerik.Reporting.Drawing.Unit.Cm(0.50307488441467285R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox1.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.Color = System.Drawing.Color.Navy
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.63526952266693115R), Telerik.Reporting.Drawing.Unit.Cm(0.50307482481002808R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox3.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Color = System.Drawing.Color.Black
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "n.º"
        '
        'txtTituloPercentagem
        '
        Me.txtTituloPercentagem.Name = "txtTituloPercentagem"
        Me.txtTituloPercentagem.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.63999992609024048R), Telerik.Reporting.Drawing.Unit.Cm(0.50307488441467285R))
        Me.txtTituloPercentagem.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtTituloPercentagem.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtTituloPercentagem.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtTituloPercentagem.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloPercentagem.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloPercentagem.Style.Color = System.Drawing.Color.Black
        Me.txtTituloPercentagem.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloPercentagem.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloPercentagem.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloPercentagem.Value = ""
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.6999087333679199R), Telerik.Reporting.Drawing.Unit.Cm(0.50307488441467285R))
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox10.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.Color = System.Drawing.Color.Navy
        '
        'txtTituloPercentagem2
        '
        Me.txtTituloPercentagem2.Name = "txtTituloPercentagem2"
        Me.txtTituloPercentagem2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.63999992609024048R), Telerik.Reporting.Drawing.Unit.Cm(0.50307488441467285R))
        Me.txtTituloPercentagem2.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtTituloPercentagem2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtTituloPercentagem2.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtTituloPercentagem2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloPercentagem2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloPercentagem2.Style.Color = System.Drawing.Color.Black
        Me.txtTituloPercentagem2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloPercentagem2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloPercentagem2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloPercentagem2.Value = ""
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(1.8830317258834839R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Graph1, Me.TableComColunaNumero, Me.TableSemColunaNumero})
        Me.detail.KeepTogether = False
        Me.detail.Name = "detail"
        Me.detail.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.detail.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Graph1
        '
        Me.Graph1.Legend.Style.LineColor = System.Drawing.Color.LightGray
        Me.Graph1.Legend.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.Graph1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.7002968788146973R), Telerik.Reporting.Drawing.Unit.Cm(0.0407121442258358R))
        Me.Graph1.Name = "Graph1"
        Me.Graph1.PlotAreaStyle.LineColor = System.Drawing.Color.LightGray
        Me.Graph1.PlotAreaStyle.LineWidth = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.Graph1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.299602508544922R), Telerik.Reporting.Drawing.Unit.Cm(4.6999993324279785R))
        Me.Graph1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TableComColunaNumero
        '
        Me.TableComColunaNumero.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.LinhasDaTabela"))
        Me.TableComColunaNumero.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.0293626785278320R)))
        Me.TableComColunaNumero.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.63526946306228638R)))
        Me.TableComColunaNumero.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.63999998569488525R)))
        Me.TableComColunaNumero.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.58244931697845459R)))
        Me.TableComColunaNumero.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.TableComColunaNumero.Body.SetCellContent(0, 1, Me.TextBox4)
        Me.TableComColunaNumero.Body.SetCellContent(0, 2, Me.TextBox6)
        group.Name = "group"
        group.ReportItem = Me.TextBox1
        group1.Name = "group1"
        group1.ReportItem = Me.TextBox3
        group2.Name = "group2"
        group2.ReportItem = Me.txtTituloPercentagem
        Me.TableComColunaNumero.ColumnGroups.Add(group)
        Me.TableComColunaNumero.ColumnGroups.Add(group1)
        Me.TableComColunaNumero.ColumnGroups.Add(group2)
        Me.TableComColunaNumero.ColumnHeadersPrintOnEveryPage = True
        Me.TableComColunaNumero.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox4, Me.TextBox6, Me.TextBox1, Me.TextBox3, Me.txtTituloPercentagem})
        Me.TableComColunaNumero.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.040712229907512665R))
        Me.TableComColunaNumero.Name = "TableComColunaNumero"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.TableComColunaNumero.RowGroups.Add(detailTableGroup)
        Me.TableComColunaNumero.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3046317100524902R), Telerik.Reporting.Drawing.Unit.Cm(1.085524082183838R))
        Me.TableComColunaNumero.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TableComColunaNumero.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TableComColunaNumero.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TableComColunaNumero.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TableComColunaNumero.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0293617248535156R), Telerik.Reporting.Drawing.Unit.Cm(0.58244931697845459R))
        Me.TextBox2.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "= Fields.Descricao"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.63526952266693115R), Telerik.Reporting.Drawing.Unit.Cm(0.58244931697845459R))
        Me.TextBox4.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "= Fields.Numero"
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.63999992609024048R), Telerik.Reporting.Drawing.Unit.Cm(0.58244931697845459R))
        Me.TextBox6.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= Fields.Percentagem"
        '
        'TableSemColunaNumero
        '
        Me.TableSemColunaNumero.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.LinhasDaTabela"))
        Me.TableSemColunaNumero.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.6999077796936035R)))
        Me.TableSemColunaNumero.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.63999998569488525R)))
        Me.TableSemColunaNumero.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.582449734210968R)))
        Me.TableSemColunaNumero.Body.SetCellContent(0, 0, Me.TextBox7)
        Me.TableSemColunaNumero.Body.SetCellContent(0, 1, Me.TextBox9)
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox10
        tableGroup2.Name = "tableGroup2"
        tableGroup2.ReportItem = Me.txtTituloPercentagem2
        Me.TableSemColunaNumero.ColumnGroups.Add(tableGroup)
        Me.TableSemColunaNumero.ColumnGroups.Add(tableGroup2)
        Me.TableSemColunaNumero.ColumnHeadersPrintOnEveryPage = True
        Me.TableSemColunaNumero.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.TextBox9, Me.TextBox10, Me.txtTituloPercentagem2})
        Me.TableSemColunaNumero.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.039999999105930328R))
        Me.TableSemColunaNumero.Name = "TableSemColunaNumero"
        detailTableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup1.Name = "detailTableGroup"
        Me.TableSemColunaNumero.RowGroups.Add(detailTableGroup1)
        Me.TableSemColunaNumero.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3399085998535156R), Telerik.Reporting.Drawing.Unit.Cm(1.0855246782302856R))
        Me.TableSemColunaNumero.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TableSemColunaNumero.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TableSemColunaNumero.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TableSemColunaNumero.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TableSemColunaNumero.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.6999087333679199R), Telerik.Reporting.Drawing.Unit.Cm(0.58244967460632324R))
        Me.TextBox7.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "= Fields.Descricao"
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.63999992609024048R), Telerik.Reporting.Drawing.Unit.Cm(0.582449734210968R))
        Me.TextBox9.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "= Fields.Percentagem"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2170003652572632R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox11})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.ReportHeaderSection1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.61387544870376587R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999898910522461R), Telerik.Reporting.Drawing.Unit.Cm(0.60312497615814209R))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox11.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox11.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox11.Style.Color = System.Drawing.Color.Black
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.StyleName = ""
        Me.TextBox11.Value = "= Fields.Titulo"
        '
        'Subreport_TabelaCaracterizacaoDaTurma
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportHeaderSection1})
        Me.Name = "Subreport_TabelaCaracterizacaoDaTurma"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
