Namespace Relatorios.Alunos.RelatorioEB135_RFPrim
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart8()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox177
        '
        Me.TextBox177.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.998795509338379R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79939830303192139R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox177.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox177.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox177.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.Value = "= Fields.DistribAvaliacoesPAluno_MT16"
        '
        'TextBox178
        '
        Me.TextBox178.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.798396110534668R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79118818044662476R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox178.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox178.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox178.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox178.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.Value = "= Fields.DistribAvaliacoesPAluno_MT17"
        '
        'TextBox179
        '
        Me.TextBox179.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.58978271484375R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.81021749973297119R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox179.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox179.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.Value = "= Fields.DistribAvaliacoesPAluno_MTMedia"
        '
        'groupFooterSection5
        '
        Me.groupFooterSection5.Height = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.groupFooterSection5.Name = "groupFooterSection5"
        Me.groupFooterSection5.Style.Visible = False
        '
        'groupHeaderSection5
        '
        Me.groupHeaderSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(6.700403213500977R)
        Me.groupHeaderSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table13, Me.TextBox356, Me.TextBox355, Me.Panel6})
        Me.groupHeaderSection5.Name = "groupHeaderSection5"
        Me.groupHeaderSection5.PageBreak = Telerik.Reporting.PageBreak.Before
        Me.groupHeaderSection5.Style.Visible = True
        '
        'Table13
        '
        Me.Table13.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "=Fields.ListaDistribAvaliacoesPAluno2")})
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.9897909164428711R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table13.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table13.Body.SetCellContent(0, 0, Me.TextBox357)
        Me.Table13.Body.SetCellContent(0, 1, Me.TextBox358)
        Me.Table13.Body.SetCellContent(0, 2, Me.TextBox359)
        Me.Table13.Body.SetCellContent(0, 3, Me.TextBox360)
        Me.Table13.Body.SetCellContent(0, 4, Me.TextBox361)
        Me.Table13.Body.SetCellContent(0, 5, Me.TextBox362)
        Me.Table13.Body.SetCellContent(0, 6, Me.TextBox363)
        Me.Table13.Body.SetCellContent(0, 7, Me.TextBox364)
        Me.Table13.Body.SetCellContent(0, 8, Me.TextBox365)
        Me.Table13.Body.SetCellContent(0, 9, Me.TextBox366)
        Me.Table13.Body.SetCellContent(0, 10, Me.TextBox367)
        Me.Table13.Body.SetCellContent(0, 11, Me.TextBox368)
        Me.Table13.Body.SetCellContent(0, 12, Me.TextBox369)
        Me.Table13.Body.SetCellContent(0, 13, Me.TextBox370)
        Me.Table13.Body.SetCellContent(0, 14, Me.TextBox371)
        Me.Table13.Body.SetCellContent(0, 15, Me.TextBox372)
        Me.Table13.Body.SetCellContent(0, 16, Me.TextBox373)
        Me.Table13.Body.SetCellContent(0, 17, Me.TextBox374)
        Me.Table13.Body.SetCellContent(0, 18, Me.TextBox375)
        Me.Table13.Body.SetCellContent(0, 19, Me.TextBox376)
        Me.Table13.Body.SetCellContent(0, 20, Me.TextBox377)
        tableGroup6.Name = "tableGroup6"
        tableGroup6.ReportItem = Me.TextBox378
        tableGroup7.Name = "tableGroup7"
        tableGroup7.ReportItem = Me.TextBox379
        tableGroup8.Name = "tableGroup8"
        tableGroup8.ReportItem = Me.TextBox380
        group16.Name = "group16"
        group16.ReportItem = Me.TextBox381
        group17.Name = "group17"
        group17.ReportItem = Me.TextBox382
        group18.Name = "group18"
        group18.ReportItem = Me.TextBox383
        group19.Name = "group19"
        group19.ReportItem = Me.TextBox384
        group20.Name = "group20"
        group20.ReportItem = Me.TextBox385
        group21.Name = "group21"
        group21.ReportItem = Me.TextBox386
        group22.Name = "group22"
        group22.ReportItem = Me.TextBox387
        group23.Name = "group23"
        group23.ReportItem = Me.TextBox388
        group24.Name = "group24"
        group24.ReportItem = Me.TextBox389
        group25.Name = "group25"
        group25.ReportItem = Me.TextBox390
        group26.Name = "group26"
        group26.ReportItem = Me.TextBox391
        group27.Name = "group27"
        group27.ReportItem = Me.TextBox392
        group28.Name = "group28"
        group28.ReportItem = Me.TextBox393
        group29.Name = "group29"
        group29.ReportItem = Me.TextBox394
        group30.Name = "group30"
        group30.ReportItem = Me.TextBox395
        group31.Name = "group31"
        group31.ReportItem = Me.TextBox396
        group32.Name = "group32"
        group32.ReportItem = Me.TextBox397
        group33.Name = "group33"
        group33.ReportItem = Me.TextBox398
        Me.Table13.ColumnGroups.Add(tableGroup6)
        Me.Table13.ColumnGroups.Add(tableGroup7)
        Me.Table13.ColumnGroups.Add(tableGroup8)
        Me.Table13.ColumnGroups.Add(group16)
        Me.Table13.ColumnGroups.Add(group17)
        Me.Table13.ColumnGroups.Add(group18)
        Me.Table13.ColumnGroups.Add(group19)
        Me.Table13.ColumnGroups.Add(group20)
        Me.Table13.ColumnGroups.Add(group21)
        Me.Table13.ColumnGroups.Add(group22)
        Me.Table13.ColumnGroups.Add(group23)
        Me.Table13.ColumnGroups.Add(group24)
        Me.Table13.ColumnGroups.Add(group25)
        Me.Table13.ColumnGroups.Add(group26)
        Me.Table13.ColumnGroups.Add(group27)
        Me.Table13.ColumnGroups.Add(group28)
        Me.Table13.ColumnGroups.Add(group29)
        Me.Table13.ColumnGroups.Add(group30)
        Me.Table13.ColumnGroups.Add(group31)
        Me.Table13.ColumnGroups.Add(group32)
        Me.Table13.ColumnGroups.Add(group33)
        Me.Table13.ColumnHeadersPrintOnEveryPage = True
        Me.Table13.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox357, Me.TextBox358, Me.TextBox359, Me.TextBox360, Me.TextBox361, Me.TextBox362, Me.TextBox363, Me.TextBox364, Me.TextBox365, Me.TextBox366, Me.TextBox367, Me.TextBox368, Me.TextBox369, Me.TextBox370, Me.TextBox371, Me.TextBox372, Me.TextBox373, Me.TextBox374, Me.TextBox375, Me.TextBox376, Me.TextBox377, Me.TextBox378, Me.TextBox379, Me.TextBox380, Me.TextBox381, Me.TextBox382, Me.TextBox383, Me.TextBox384, Me.TextBox385, Me.TextBox386, Me.TextBox387, Me.TextBox388, Me.TextBox389, Me.TextBox390, Me.TextBox391, Me.TextBox392, Me.TextBox393, Me.TextBox394, Me.TextBox395, Me.TextBox396, Me.TextBox397, Me.TextBox398})
        Me.Table13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.9299999475479126R))
        Me.Table13.Name = "Table13"
        detailTableGroup2.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup2.Name = "detailTableGroup2"
        Me.Table13.RowGroups.Add(detailTableGroup2)
        Me.Table13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.989780426025391R), Telerik.Reporting.Drawing.Unit.Cm(2.290347099304199R))
        Me.Table13.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Table13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox357
        '
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table13"") % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule4.Style.Color = System.Drawing.Color.Navy
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table13"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox357.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox357.Name = "TextBox357"
        Me.TextBox357.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9897913932800293R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox357.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox357.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox357.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox357.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox357.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox357.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox357.Value = "=Fields.Aluno"
        '
        'TextBox358
        '
        Me.TextBox358.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox358.Name = "TextBox358"
        Me.TextBox358.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79999941587448121R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox358.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox358.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox358.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox358.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox358.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox358.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox358.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox358.Value = "=Fields.NotaDisc1"
        '
        'TextBox359
        '
        Me.TextBox359.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox359.Name = "TextBox359"
        Me.TextBox359.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79999941587448121R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox359.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox359.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox359.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox359.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox359.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox359.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox359.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox359.Value = "=Fields.NotaDisc2"
        '
        'TextBox360
        '
        Me.TextBox360.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox360.Name = "TextBox360"
        Me.TextBox360.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79999941587448121R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox360.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox360.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox360.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox360.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox360.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox360.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox360.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox360.StyleName = ""
        Me.TextBox360.Value = "=Fields.NotaDisc3"
        '
        'TextBox361
        '
        Me.TextBox361.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox361.Name = "TextBox361"
        Me.TextBox361.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79999941587448121R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox361.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox361.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox361.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox361.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox361.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox361.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox361.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox361.StyleName = ""
        Me.TextBox361.Value = "=Fields.NotaDisc4"
        '
        'TextBox362
        '
        Me.TextBox362.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox362.Name = "TextBox362"
        Me.TextBox362.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79999941587448121R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox362.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox362.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox362.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox362.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox362.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox362.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox362.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox362.StyleName = ""
        Me.TextBox362.Value = "=Fields.NotaDisc5"
        '
        'TextBox363
        '
        Me.TextBox363.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox363.Name = "TextBox363"
        Me.TextBox363.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79999941587448121R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox363.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox363.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox363.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox363.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox363.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox363.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox363.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox363.StyleName = ""
        Me.TextBox363.Value = "=Fields.NotaDisc6"
        '
        'TextBox364
        '
        Me.TextBox364.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox364.Name = "TextBox364"
        Me.TextBox364.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79999941587448121R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox364.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox364.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox364.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox364.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox364.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox364.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox364.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox364.StyleName = ""
        Me.TextBox364.Value = "=Fields.NotaDisc7"
        '
        'TextBox365
        '
        Me.TextBox365.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox365.Name = "TextBox365"
        Me.TextBox365.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79999941587448121R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox365.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox365.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox365.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox365.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox365.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox365.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox365.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox365.StyleName = ""
        Me.TextBox365.Value = "=Fields.NotaDisc8"
        '
        'TextBox366
        '
        Me.TextBox366.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox366.Name = "TextBox366"
        Me.TextBox366.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79999941587448121R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox366.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox366.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox366.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox366.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox366.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox366.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox366.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox366.StyleName = ""
        Me.TextBox366.Value = "=Fields.NotaDisc9"
        '
        'TextBox367
        '
        Me.TextBox367.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox367.Name = "TextBox367"
        Me.TextBox367.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79999941587448121R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox367.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox367.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox367.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox367.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox367.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox367.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox367.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox367.StyleName = ""
        Me.TextBox367.Value = "=Fields.NotaDisc10"
        '
        'TextBox368
        '
        Me.TextBox368.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox368.Name = "TextBox368"
        Me.TextBox368.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79999941587448121R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox368.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox368.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox368.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox368.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox368.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox368.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox368.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox368.StyleName = ""
        Me.TextBox368.Value = "=Fields.NotaDisc11"
        '
        'TextBox369
        '
        Me.TextBox369.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox369.Name = "TextBox369"
        Me.TextBox369.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79999941587448121R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox369.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox369.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox369.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox369.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox369.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox369.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox369.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox369.StyleName = ""
        Me.TextBox369.Value = "=Fields.NotaDisc12"
        '
        'TextBox370
        '
        Me.TextBox370.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox370.Name = "TextBox370"
        Me.TextBox370.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79999941587448121R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox370.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox370.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox370.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox370.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox370.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox370.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox370.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox370.StyleName = ""
        Me.TextBox370.Value = "=Fields.NotaDisc13"
        '
        'TextBox371
        '
        Me.TextBox371.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox371.Name = "TextBox371"
        Me.TextBox371.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79999941587448121R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox371.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox371.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox371.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox371.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox371.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox371.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox371.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox371.StyleName = ""
        Me.TextBox371.Value = "=Fields.NotaDisc14"
        '
        'TextBox372
        '
        Me.TextBox372.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox372.Name = "TextBox372"
        Me.TextBox372.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79999941587448121R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox372.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox372.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox372.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox372.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox372.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox372.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox372.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox372.StyleName = ""
        Me.TextBox372.Value = "=Fields.NotaDisc15"
        '
        'TextBox373
        '
        Me.TextBox373.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox373.Name = "TextBox373"
        Me.TextBox373.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79999941587448121R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox373.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox373.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox373.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox373.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox373.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox373.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox373.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox373.StyleName = ""
        Me.TextBox373.Value = "=Fields.NotaDisc16"
        '
        'TextBox374
        '
        Me.TextBox374.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox374.Name = "TextBox374"
        Me.TextBox374.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79999941587448121R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox374.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox374.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox374.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox374.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox374.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox374.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox374.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox374.StyleName = ""
        Me.TextBox374.Value = "=Fields.NotaDisc17"
        '
        'TextBox375
        '
        Me.TextBox375.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox375.Name = "TextBox375"
        Me.TextBox375.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79999941587448121R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox375.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox375.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox375.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox375.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox375.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox375.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox375.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox375.StyleName = ""
        Me.TextBox375.Value = "=Fields.Media"
        '
        'TextBox376
        '
        Me.TextBox376.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox376.Name = "TextBox376"
        Me.TextBox376.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79999941587448121R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox376.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox376.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox376.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox376.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox376.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox376.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox376.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox376.StyleName = ""
        Me.TextBox376.Value = "=Fields.NumNegativas"
        '
        'TextBox377
        '
        Me.TextBox377.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox377.Name = "TextBox377"
        Me.TextBox377.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79999941587448121R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox377.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox377.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox377.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox377.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox377.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox377.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox377.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox377.StyleName = ""
        Me.TextBox377.Value = "=Fields.Faltas"
        '
        'TextBox356
        '
        Me.TextBox356.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.247107028961182R))
        Me.TextBox356.Name = "TextBox356"
        Me.TextBox356.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9454511404037476R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        Me.TextBox356.Style.Color = System.Drawing.Color.Gray
        Me.TextBox356.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox356.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox356.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox356.Value = "Nº alunos - {Fields.NumAlunos}"
    End Sub
End Class
End Namespace
