Namespace Relatorios.Alunos.RelatorioEB135_RFP
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart5()
		Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
		Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
		Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
		Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
		Dim formattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
		Dim tableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TextBox15
        '
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table1"")", Telerik.Reporting.FilterOperator.Equal, "1"))
		formattingRule4.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
		formattingRule4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table1"") % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
		formattingRule5.Style.Color = System.Drawing.Color.Navy
		Me.TextBox15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
		Me.TextBox15.Name = "TextBox15"
		Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000006437301636), Telerik.Reporting.Drawing.Unit.Cm(0.5))
		Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox15.Value = "=IIf(Fields.Classif1 =0, '--', Fields.Classif1)"
		'
		'TextBox17
		'
		Me.TextBox17.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
		Me.TextBox17.Name = "TextBox17"
		Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000006437301636), Telerik.Reporting.Drawing.Unit.Cm(0.5))
		Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox17.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox17.Value = "=IIf(Fields.Classif2=0, '--', Fields.Classif2)"
		'
		'TextBox20
		'
		Me.TextBox20.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
		Me.TextBox20.Name = "TextBox20"
		Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000006437301636), Telerik.Reporting.Drawing.Unit.Cm(0.5))
		Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox20.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox20.StyleName = ""
		Me.TextBox20.Value = "=IIf(Fields.Classif3=0, '--', Fields.Classif3)"
		'
		'TextBox22
		'
		Me.TextBox22.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
		Me.TextBox22.Name = "TextBox22"
		Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000006437301636), Telerik.Reporting.Drawing.Unit.Cm(0.5))
		Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox22.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox22.StyleName = ""
		Me.TextBox22.Value = "=IIf(Fields.Classif4=0, '--', Fields.Classif4)"
		'
		'TextBox24
		'
		Me.TextBox24.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
		Me.TextBox24.Name = "TextBox24"
		Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000006437301636), Telerik.Reporting.Drawing.Unit.Cm(0.5))
		Me.TextBox24.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox24.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox24.StyleName = ""
		Me.TextBox24.Value = "=IIf(Fields.Classif5=0, '--', Fields.Classif5)"
		'
		'TextBox26
		'
		Me.TextBox26.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
		Me.TextBox26.Name = "TextBox26"
		Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000006437301636), Telerik.Reporting.Drawing.Unit.Cm(0.5))
		Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox26.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox26.StyleName = ""
		Me.TextBox26.Value = "=IIf(Fields.ClassifM=0, '--', Fields.ClassifM)"
		'
		'TextBox28
		'
		Me.TextBox28.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
		Me.TextBox28.Name = "TextBox28"
		Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000006437301636), Telerik.Reporting.Drawing.Unit.Cm(0.5))
		Me.TextBox28.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox28.StyleName = ""
		Me.TextBox28.Value = "=Fields.AulasP"
		'
		'TextBox31
		'
		Me.TextBox31.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
		Me.TextBox31.Name = "TextBox31"
		Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000006437301636), Telerik.Reporting.Drawing.Unit.Cm(0.5))
		Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox31.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox31.StyleName = ""
		Me.TextBox31.Value = "=Fields.AulasD"
		'
		'TextBox33
		'
		Me.TextBox33.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
		Me.TextBox33.Name = "TextBox33"
		Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000006437301636), Telerik.Reporting.Drawing.Unit.Cm(0.5))
		Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox33.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox33.StyleName = ""
		Me.TextBox33.Value = "=Fields.FaltasD"
		'
		'TextBox35
		'
		Me.TextBox35.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
		Me.TextBox35.Name = "TextBox35"
		Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000006437301636), Telerik.Reporting.Drawing.Unit.Cm(0.5))
		Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox35.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox35.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox35.StyleName = ""
		Me.TextBox35.Value = "=Fields.Percentagem"
		'
		'groupFooterSection2
		'
		Me.groupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
		Me.groupFooterSection2.Name = "groupFooterSection2"
		Me.groupFooterSection2.Style.Visible = False
		'
		'groupHeaderSection2
		'
		Me.groupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(4.5000004768371582R)
		Me.groupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2, Me.TextBox61, Me.TextBox303, Me.TextBox304})
		Me.groupHeaderSection2.Name = "groupHeaderSection2"
		Me.groupHeaderSection2.PageBreak = Telerik.Reporting.PageBreak.Before
		'
		'Table2
		'
		Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.ListaAnaliseInsucessos"))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.903608798980713R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.9999994039535522R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.9999994039535522R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7530555129051208R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0R)))
		Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R)))
		Me.Table2.Body.SetCellContent(0, 0, Me.TextBox63)
		Me.Table2.Body.SetCellContent(0, 1, Me.TextBox65)
		Me.Table2.Body.SetCellContent(0, 2, Me.TextBox67)
		Me.Table2.Body.SetCellContent(0, 3, Me.TextBox69)
		Me.Table2.Body.SetCellContent(0, 4, Me.TextBox71)
		Me.Table2.Body.SetCellContent(0, 5, Me.TextBox73)
		tableGroup15.Name = "tableGroup3"
		tableGroup15.ReportItem = Me.TextBox62
		tableGroup16.Name = "group14"
		tableGroup17.Name = "tableGroup5"
		tableGroup18.ChildGroups.Add(tableGroup16)
		tableGroup18.ChildGroups.Add(tableGroup17)
		tableGroup18.Name = "tableGroup4"
		tableGroup18.ReportItem = Me.Panel7
		tableGroup19.Name = "group11"
		tableGroup19.ReportItem = Me.TextBox68
		tableGroup20.Name = "group15"
		tableGroup21.Name = "group13"
		tableGroup22.ChildGroups.Add(tableGroup20)
		tableGroup22.ChildGroups.Add(tableGroup21)
		tableGroup22.Name = "group12"
		tableGroup22.ReportItem = Me.Panel8
		Me.Table2.ColumnGroups.Add(tableGroup15)
		Me.Table2.ColumnGroups.Add(tableGroup18)
		Me.Table2.ColumnGroups.Add(tableGroup19)
		Me.Table2.ColumnGroups.Add(tableGroup22)
		Me.Table2.ColumnHeadersPrintOnEveryPage = True
		Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox63, Me.TextBox65, Me.TextBox67, Me.TextBox69, Me.TextBox71, Me.TextBox73, Me.TextBox62, Me.Panel7, Me.TextBox68, Me.Panel8})
		Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(2.3023884296417236R))
		Me.Table2.Name = "Table2"
		tableGroup23.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
		tableGroup23.Name = "detailTableGroup1"
		Me.Table2.RowGroups.Add(tableGroup23)
		Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.656664848327637R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
		Me.Table2.Style.BorderColor.Bottom = System.Drawing.Color.Gainsboro
		Me.Table2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
		'
		'TextBox63
		'
		Me.TextBox63.Name = "TextBox63"
		Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.903611660003662R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox63.Style.Color = System.Drawing.Color.Gray
		Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox63.Value = "=Fields.Disciplina"
		'
		'TextBox65
		'
		formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table2"")", Telerik.Reporting.FilterOperator.Equal, "1"))
		formattingRule6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox65.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6})
		Me.TextBox65.Name = "TextBox65"
		Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox65.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox65.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
		Me.TextBox65.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox65.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
		Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox65.Value = "=Fields.NumeroInsucesso"
		'
		'TextBox67
		'
		formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table2"")", Telerik.Reporting.FilterOperator.Equal, "1"))
		formattingRule7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		formattingRule8.Filters.Add(New Telerik.Reporting.Filter("= Fields(""PercentagemInsucesso"")", Telerik.Reporting.FilterOperator.GreaterThan, "50"))
		formattingRule8.Style.Color = System.Drawing.Color.Red
		Me.TextBox67.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7, formattingRule8})
		Me.TextBox67.Name = "TextBox67"
		Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox67.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
		Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox67.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
		Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox67.Value = "=Fields.PercentagemInsucesso"
		'
		'TextBox69
		'
		Me.TextBox69.Name = "TextBox69"
		Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7530554533004761R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox69.StyleName = ""
		'
		'TextBox71
		'
		Me.TextBox71.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6})
		Me.TextBox71.Name = "TextBox71"
		Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000007152557373R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
		Me.TextBox71.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox71.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
		Me.TextBox71.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox71.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
		Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox71.StyleName = ""
		Me.TextBox71.Value = "=Fields.NumeroSucesso"
		'
		'TextBox73
		'
		Me.TextBox73.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6})
		Me.TextBox73.Name = "TextBox73"
		Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
		Me.TextBox73.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox73.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
		Me.TextBox73.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox73.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
		Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox73.StyleName = ""
		Me.TextBox73.Value = "=Fields.PercentagemSucesso"
		'
		'TextBox61
		'
		Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.088541708886623383R), Telerik.Reporting.Drawing.Unit.Cm(1.244055151939392R))
		Me.TextBox61.Name = "TextBox61"
		Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.711459159851074R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
		Me.TextBox61.Style.Color = System.Drawing.Color.Navy
		Me.TextBox61.Style.Font.Bold = True
		Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox61.Value = "QUADRO 2 - Análise do Insucesso/ Qualidade do sucesso por disciplina (apenas nota" &
    "s quantitativas)"
		'
		'TextBox303
		'
		Me.TextBox303.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.503610610961914R), Telerik.Reporting.Drawing.Unit.Cm(3.802586555480957R))
		Me.TextBox303.Name = "TextBox303"
		Me.TextBox303.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9998962879180908R), Telerik.Reporting.Drawing.Unit.Cm(0.19999855756759644R))
		Me.TextBox303.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
		Me.TextBox303.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox303.Value = " "
		'
		'TextBox304
		'
		Me.TextBox304.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.245832443237305R), Telerik.Reporting.Drawing.Unit.Cm(3.802586555480957R))
		Me.TextBox304.Name = "TextBox304"
		Me.TextBox304.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9998962879180908R), Telerik.Reporting.Drawing.Unit.Cm(0.19999855756759644R))
		Me.TextBox304.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
		Me.TextBox304.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox304.Value = " "
		'
		'groupFooterSection3
		'
		Me.groupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
		Me.groupFooterSection3.Name = "groupFooterSection3"
		Me.groupFooterSection3.Style.Visible = False
		'
		'groupHeaderSection3
		'
		Me.groupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(12.299800872802734R)
		Me.groupHeaderSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox2, Me.TextBox77})
		Me.groupHeaderSection3.Name = "groupHeaderSection3"
		Me.groupHeaderSection3.PageBreak = Telerik.Reporting.PageBreak.Before
		Me.groupHeaderSection3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
		'
		'PictureBox2
		'
		Me.PictureBox2.Bindings.Add(New Telerik.Reporting.Binding("Value", "=Fields.GraficoAvaliacaoTurma"))
		Me.PictureBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R), Telerik.Reporting.Drawing.Unit.Cm(1.8000015020370483R))
		Me.PictureBox2.Name = "PictureBox2"
		Me.PictureBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.159027099609375R), Telerik.Reporting.Drawing.Unit.Cm(10.099798202514648R))
		Me.PictureBox2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
		'
		'TextBox77
		'
		Me.TextBox77.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.90041822195053101R))
		Me.TextBox77.Name = "TextBox77"
		Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.69999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
		Me.TextBox77.Style.Color = System.Drawing.Color.Navy
		Me.TextBox77.Style.Font.Bold = True
		Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox77.Value = "QUADRO 3 - Gráfico de Avaliação da Turma (apenas notas quantitativas)"
		'
		'groupFooterSection4
		'
		Me.groupFooterSection4.Height = Telerik.Reporting.Drawing.Unit.Mm(1.3229160308837891R)
		Me.groupFooterSection4.Name = "groupFooterSection4"
		Me.groupFooterSection4.Style.Visible = False
		'
		'groupHeaderSection4
		'
		Me.groupHeaderSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(7.2997965812683105R)
		Me.groupHeaderSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox78, Me.Table3, Me.TextBox121, Me.TextBox122, Me.Panel9})
		Me.groupHeaderSection4.Name = "groupHeaderSection4"
		Me.groupHeaderSection4.PageBreak = Telerik.Reporting.PageBreak.Before
		'
		'TextBox78
		'
		Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.167712926864624R))
		Me.TextBox78.Name = "TextBox78"
		Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
		Me.TextBox78.Style.Color = System.Drawing.Color.Navy
		Me.TextBox78.Style.Font.Bold = True
		Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox78.Value = "QUADRO 4 - Distribuição de avaliações por alunos (apenas notas quantitativas)"
		'
		'Table3
		'
		Me.Table3.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.ListaDistribAvaliacoesPAluno"))
		Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.989790916442871R)))
		Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
		Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
		Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
		Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
		Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
		Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
		Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
		Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
		Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
		Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
		Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
		Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
		Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
		Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
		Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
		Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
		Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
		Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
		Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
		Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
		Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
		Me.Table3.Body.SetCellContent(0, 0, Me.TextBox80)
		Me.Table3.Body.SetCellContent(0, 1, Me.TextBox82)
		Me.Table3.Body.SetCellContent(0, 2, Me.TextBox84)
		Me.Table3.Body.SetCellContent(0, 3, Me.TextBox86)
		Me.Table3.Body.SetCellContent(0, 4, Me.TextBox88)
		Me.Table3.Body.SetCellContent(0, 5, Me.TextBox90)
		Me.Table3.Body.SetCellContent(0, 6, Me.TextBox92)
		Me.Table3.Body.SetCellContent(0, 7, Me.TextBox94)
		Me.Table3.Body.SetCellContent(0, 8, Me.TextBox96)
		Me.Table3.Body.SetCellContent(0, 9, Me.TextBox98)
		Me.Table3.Body.SetCellContent(0, 10, Me.TextBox100)
		Me.Table3.Body.SetCellContent(0, 11, Me.TextBox102)
		Me.Table3.Body.SetCellContent(0, 12, Me.TextBox104)
		Me.Table3.Body.SetCellContent(0, 13, Me.TextBox106)
		Me.Table3.Body.SetCellContent(0, 14, Me.TextBox108)
		Me.Table3.Body.SetCellContent(0, 15, Me.TextBox110)
		Me.Table3.Body.SetCellContent(0, 16, Me.TextBox112)
		Me.Table3.Body.SetCellContent(0, 17, Me.TextBox114)
		Me.Table3.Body.SetCellContent(0, 18, Me.TextBox116)
		Me.Table3.Body.SetCellContent(0, 19, Me.TextBox118)
		Me.Table3.Body.SetCellContent(0, 20, Me.TextBox120)
		tableGroup24.Name = "tableGroup6"
		tableGroup24.ReportItem = Me.TextBox79
		tableGroup25.Name = "tableGroup7"
		tableGroup25.ReportItem = Me.TextBox81
		tableGroup26.Name = "tableGroup8"
		tableGroup26.ReportItem = Me.TextBox83
		tableGroup27.Name = "group16"
		tableGroup27.ReportItem = Me.TextBox85
		tableGroup28.Name = "group17"
		tableGroup28.ReportItem = Me.TextBox87
		tableGroup29.Name = "group18"
		tableGroup29.ReportItem = Me.TextBox89
		tableGroup30.Name = "group19"
		tableGroup30.ReportItem = Me.TextBox91
		tableGroup31.Name = "group20"
		tableGroup31.ReportItem = Me.TextBox93
		tableGroup32.Name = "group21"
		tableGroup32.ReportItem = Me.TextBox95
		tableGroup33.Name = "group22"
		tableGroup33.ReportItem = Me.TextBox97
		tableGroup34.Name = "group23"
		tableGroup34.ReportItem = Me.TextBox99
		tableGroup35.Name = "group24"
		tableGroup35.ReportItem = Me.TextBox101
		tableGroup36.Name = "group25"
		tableGroup36.ReportItem = Me.TextBox103
		tableGroup37.Name = "group26"
		tableGroup37.ReportItem = Me.TextBox105
		tableGroup38.Name = "group27"
		tableGroup38.ReportItem = Me.TextBox107
		tableGroup39.Name = "group28"
		tableGroup39.ReportItem = Me.TextBox109
		tableGroup40.Name = "group29"
		tableGroup40.ReportItem = Me.TextBox111
		tableGroup41.Name = "group30"
		tableGroup41.ReportItem = Me.TextBox113
		tableGroup42.Name = "group31"
		tableGroup42.ReportItem = Me.TextBox115
		tableGroup43.Name = "group32"
		tableGroup43.ReportItem = Me.TextBox117
		tableGroup44.Name = "group33"
		tableGroup44.ReportItem = Me.TextBox119
		Me.Table3.ColumnGroups.Add(tableGroup24)
		Me.Table3.ColumnGroups.Add(tableGroup25)
		Me.Table3.ColumnGroups.Add(tableGroup26)
		Me.Table3.ColumnGroups.Add(tableGroup27)
		Me.Table3.ColumnGroups.Add(tableGroup28)
		Me.Table3.ColumnGroups.Add(tableGroup29)
		Me.Table3.ColumnGroups.Add(tableGroup30)
		Me.Table3.ColumnGroups.Add(tableGroup31)
		Me.Table3.ColumnGroups.Add(tableGroup32)
		Me.Table3.ColumnGroups.Add(tableGroup33)
		Me.Table3.ColumnGroups.Add(tableGroup34)
		Me.Table3.ColumnGroups.Add(tableGroup35)
		Me.Table3.ColumnGroups.Add(tableGroup36)
		Me.Table3.ColumnGroups.Add(tableGroup37)
		Me.Table3.ColumnGroups.Add(tableGroup38)
		Me.Table3.ColumnGroups.Add(tableGroup39)
		Me.Table3.ColumnGroups.Add(tableGroup40)
		Me.Table3.ColumnGroups.Add(tableGroup41)
		Me.Table3.ColumnGroups.Add(tableGroup42)
		Me.Table3.ColumnGroups.Add(tableGroup43)
		Me.Table3.ColumnGroups.Add(tableGroup44)
		Me.Table3.ColumnHeadersPrintOnEveryPage = True
		Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox80, Me.TextBox82, Me.TextBox84, Me.TextBox86, Me.TextBox88, Me.TextBox90, Me.TextBox92, Me.TextBox94, Me.TextBox96, Me.TextBox98, Me.TextBox100, Me.TextBox102, Me.TextBox104, Me.TextBox106, Me.TextBox108, Me.TextBox110, Me.TextBox112, Me.TextBox114, Me.TextBox116, Me.TextBox118, Me.TextBox120, Me.TextBox79, Me.TextBox81, Me.TextBox83, Me.TextBox85, Me.TextBox87, Me.TextBox89, Me.TextBox91, Me.TextBox93, Me.TextBox95, Me.TextBox97, Me.TextBox99, Me.TextBox101, Me.TextBox103, Me.TextBox105, Me.TextBox107, Me.TextBox109, Me.TextBox111, Me.TextBox113, Me.TextBox115, Me.TextBox117, Me.TextBox119})
		Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.9324337244033813R))
		Me.Table3.Name = "Table3"
		tableGroup45.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
		tableGroup45.Name = "detailTableGroup2"
		Me.Table3.RowGroups.Add(tableGroup45)
		Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98978042602539R), Telerik.Reporting.Drawing.Unit.Cm(2.290347099304199R))
		Me.Table3.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
		Me.Table3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
	End Sub
End Class
End Namespace
