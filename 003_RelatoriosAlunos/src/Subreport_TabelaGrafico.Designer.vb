Namespace Relatorios.Alunos
Partial Class Subreport_TabelaGrafico
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim groupCol1 As New Telerik.Reporting.TableGroup()
        Dim groupCol2 As New Telerik.Reporting.TableGroup()
        Dim groupCol3 As New Telerik.Reporting.TableGroup()
        Dim groupCol4 As New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As New Telerik.Reporting.TableGroup()
        Dim groupTabela As New Telerik.Reporting.TableGroup()
        Dim groupTotal As New Telerik.Reporting.TableGroup()
        Dim group2 As New Telerik.Reporting.TableGroup()
        Dim reportGroup As New Telerik.Reporting.Group()
        Dim StyleRule1 As New Telerik.Reporting.Drawing.StyleRule()
        Me.txtCol1 = New Telerik.Reporting.TextBox()
        Me.txtCol2 = New Telerik.Reporting.TextBox()
        Me.txtCol3 = New Telerik.Reporting.TextBox()
        Me.txtCol4 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pnlTable = New Telerik.Reporting.Panel()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.pnlGraph = New Telerik.Reporting.Panel()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtTitulo = New Telerik.Reporting.HtmlTextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'txtCol1
        '
        Me.txtCol1.Name = "txtCol1"
        Me.txtCol1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0076961517333984R), Telerik.Reporting.Drawing.Unit.Cm(0.679463803768158R))
        Me.txtCol1.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtCol1.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtCol1.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtCol1.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtCol1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol1.Style.Color = System.Drawing.Color.Black
        Me.txtCol1.Style.Font.Bold = True
        Me.txtCol1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol1.Value = ""
        '
        'txtCol2
        '
        Me.txtCol2.Name = "txtCol2"
        Me.txtCol2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6499998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.6794637441635132R))
        Me.txtCol2.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtCol2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtCol2.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtCol2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol2.Style.Color = System.Drawing.Color.Black
        Me.txtCol2.Style.Font.Bold = True
        Me.txtCol2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol2.Value = ""
        '
        'txtCol3
        '
        Me.txtCol3.Name = "txtCol3"
        Me.txtCol3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.649999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.679463803768158R))
        Me.txtCol3.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtCol3.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtCol3.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtCol3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol3.Style.Color = System.Drawing.Color.Black
        Me.txtCol3.Style.Font.Bold = True
        Me.txtCol3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol3.Value = ""
        '
        'txtCol4
        '
        Me.txtCol4.Name = "txtCol4"
        Me.txtCol4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.649999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.679463803768158R))
        Me.txtCol4.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtCol4.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtCol4.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtCol4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol4.Style.Color = System.Drawing.Color.Black
        Me.txtCol4.Style.Font.Bold = True
        Me.txtCol4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol4.Value = ""
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6829996109008789R)
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(4.0R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pnlTable, Me.pnlGraph})
        Me.detail.KeepTogether = True
        Me.detail.Name = "detail"
        Me.detail.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.detail.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'pnlTable
        '
        Me.pnlTable.Docking = Telerik.Reporting.DockingStyle.Left
        Me.pnlTable.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.pnlTable.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pnlTable.Name = "pnlTable"
        Me.pnlTable.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.299801349639893R), Telerik.Reporting.Drawing.Unit.Cm(4.0R))
        Me.pnlTable.Style.BackgroundColor = System.Drawing.Color.Transparent
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.LinhasDaTabela"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0076959133148193R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.649999737739563R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.649999737739563R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.6500024795532227R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5824493765830994R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5800000429153442R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox1)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox3)
        Me.Table1.Body.SetCellContent(1, 0, Me.TextBox9)
        Me.Table1.Body.SetCellContent(1, 1, Me.TextBox5)
        Me.Table1.Body.SetCellContent(1, 2, Me.TextBox6)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox7)
        Me.Table1.Body.SetCellContent(1, 3, Me.TextBox4)
        groupCol1.Name = "groupCol1"
        groupCol1.ReportItem = Me.txtCol1
        groupCol2.Name = "groupCol2"
        groupCol2.ReportItem = Me.txtCol2
        groupCol3.Name = "groupCol3"
        groupCol3.ReportItem = Me.txtCol3
        groupCol4.Name = "groupCol4"
        groupCol4.ReportItem = Me.txtCol4
        Me.Table1.ColumnGroups.Add(groupCol1)
        Me.Table1.ColumnGroups.Add(groupCol2)
        Me.Table1.ColumnGroups.Add(groupCol3)
        Me.Table1.ColumnGroups.Add(groupCol4)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox1, Me.TextBox3, Me.TextBox9, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox4, Me.txtCol1, Me.txtCol2, Me.txtCol3, Me.txtCol4})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.00040049233939498663R))
        Me.Table1.Name = "Table1"
        groupTabela.Name = "group"
        detailTableGroup.ChildGroups.Add(groupTabela)
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        group2.Name = "group2"
        groupTotal.ChildGroups.Add(group2)
        groupTotal.Name = "groupTotal"
        Me.Table1.RowGroups.Add(detailTableGroup)
        Me.Table1.RowGroups.Add(groupTotal)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.957697868347168R), Telerik.Reporting.Drawing.Unit.Cm(1.8419132232666016R))
        Me.Table1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.Table1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.Table1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0076961517333984R), Telerik.Reporting.Drawing.Unit.Cm(0.5824493765830994R))
        Me.TextBox2.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "= Fields.ValorCol1"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6499998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.5824493169784546R))
        Me.TextBox1.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "= Fields.ValorCol2"
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.649999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.5824493765830994R))
        Me.TextBox3.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "= Fields.ValorCol3"
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0076959133148193R), Telerik.Reporting.Drawing.Unit.Cm(0.5799999833106995R))
        Me.TextBox9.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderColor.Top = System.Drawing.Color.Black
        Me.TextBox9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "Total"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.649999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.5799999833106995R))
        Me.TextBox5.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Top = System.Drawing.Color.Black
        Me.TextBox5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= SUM(TryGetNumber(Fields.ValorCol2))"
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.649999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.5799999833106995R))
        Me.TextBox6.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderColor.Top = System.Drawing.Color.Black
        Me.TextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= SUM(TryGetNumber(Fields.ValorCol3))"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.649999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.5824493169784546R))
        Me.TextBox7.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "= Fields.ValorCol4"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6500024795532227R), Telerik.Reporting.Drawing.Unit.Cm(0.5799999833106995R))
        Me.TextBox4.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderColor.Top = System.Drawing.Color.Black
        Me.TextBox4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "= SUM(TryGetNumber(Fields.ValorCol4))"
        '
        'pnlGraph
        '
        Me.pnlGraph.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.pnlGraph.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.299801349639893R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pnlGraph.Name = "pnlGraph"
        Me.pnlGraph.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.700199127197266R), Telerik.Reporting.Drawing.Unit.Cm(4.0R))
        Me.pnlGraph.Style.BackgroundColor = System.Drawing.Color.Transparent
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2170003652572632R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.ReportHeaderSection1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'txtTitulo
        '
        Me.txtTitulo.Docking = Telerik.Reporting.DockingStyle.Bottom
        Me.txtTitulo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.6138754487037659R))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6031249761581421R))
        Me.txtTitulo.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtTitulo.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.txtTitulo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTitulo.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtTitulo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTitulo.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTitulo.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTitulo.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTitulo.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTitulo.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtTitulo.Style.Color = System.Drawing.Color.Black
        Me.txtTitulo.Style.Font.Bold = True
        Me.txtTitulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTitulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitulo.StyleName = ""
        Me.txtTitulo.Value = ""
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.Name = "SqlDataSource1"
        '
        'reportGroup
        '
        reportGroup.GroupHeader = Me.groupHeaderSection
        reportGroup.Name = "group"
        '
        'Subreport_TabelaCaracterizacaoDaTurma
        '
        Me.Groups.AddRange(New Telerik.Reporting.Group() {reportGroup})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.detail, Me.ReportHeaderSection1})
        Me.Name = "Subreport_TabelaCaracterizacaoDaTurma"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents txtTitulo As Telerik.Reporting.HtmlTextBox
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents pnlTable As Telerik.Reporting.Panel
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents txtCol1 As Telerik.Reporting.TextBox
    Friend WithEvents txtCol2 As Telerik.Reporting.TextBox
    Friend WithEvents txtCol3 As Telerik.Reporting.TextBox
    Friend WithEvents txtCol4 As Telerik.Reporting.TextBox
    Friend WithEvents pnlGraph As Telerik.Reporting.Panel
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
End Class
End Namespace
