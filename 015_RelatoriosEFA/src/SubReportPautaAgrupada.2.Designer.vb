Partial Class SubReportPautaAgrupada
    Inherits Telerik.Reporting.Report


#Region "Component Designer generated code"

    Private Sub InitializeComponentPart2()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim detailTableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox14)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox17)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox18)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox5)
        tableGroup1.Name = "tableGroup"
        tableGroup1.ReportItem = Me.TextBox1
        tableGroup2.Name = "tableGroup3"
        tableGroup2.ReportItem = Me.TextBox3
        group51.Name = "group51"
        group51.ReportItem = Me.txtCol1
        group52.Name = "group52"
        group52.ReportItem = Me.txtCol2
        group53.Name = "group53"
        group53.ReportItem = Me.txtCol3
        group54.Name = "group54"
        group54.ReportItem = Me.txtCol4
        group55.Name = "group55"
        group55.ReportItem = Me.txtCol5
        group56.Name = "group56"
        group56.ReportItem = Me.txtCol6
        group57.Name = "group57"
        group57.ReportItem = Me.txtCol7
        group58.Name = "group58"
        group58.ReportItem = Me.txtCol8
        group59.Name = "group59"
        group59.ReportItem = Me.txtCol9
        group60.Name = "group60"
        group60.ReportItem = Me.txtCol10
        group61.Name = "group61"
        group61.ReportItem = Me.txtCol11
        group62.Name = "group62"
        group62.ReportItem = Me.txtCol12
        group63.Name = "group63"
        group63.ReportItem = Me.txtCol13
        group64.Name = "group64"
        group64.ReportItem = Me.txtCol14
        group65.Name = "group65"
        group65.ReportItem = Me.txtCol15
        group2.Name = "group2"
        group2.ReportItem = Me.txtCol16
        group4.Name = "group4"
        group4.ReportItem = Me.txtCol17
        group6.Name = "group6"
        group6.ReportItem = Me.txtCol18
        group8.Name = "group8"
        group8.ReportItem = Me.txtCol19
        group10.Name = "group10"
        group10.ReportItem = Me.txtCol20
        tableGroup4.ChildGroups.Add(group51)
        tableGroup4.ChildGroups.Add(group52)
        tableGroup4.ChildGroups.Add(group53)
        tableGroup4.ChildGroups.Add(group54)
        tableGroup4.ChildGroups.Add(group55)
        tableGroup4.ChildGroups.Add(group56)
        tableGroup4.ChildGroups.Add(group57)
        tableGroup4.ChildGroups.Add(group58)
        tableGroup4.ChildGroups.Add(group59)
        tableGroup4.ChildGroups.Add(group60)
        tableGroup4.ChildGroups.Add(group61)
        tableGroup4.ChildGroups.Add(group62)
        tableGroup4.ChildGroups.Add(group63)
        tableGroup4.ChildGroups.Add(group64)
        tableGroup4.ChildGroups.Add(group65)
        tableGroup4.ChildGroups.Add(group2)
        tableGroup4.ChildGroups.Add(group4)
        tableGroup4.ChildGroups.Add(group6)
        tableGroup4.ChildGroups.Add(group8)
        tableGroup4.ChildGroups.Add(group10)
        tableGroup4.Name = "tableGroup4"
        tableGroup4.ReportItem = Me.PanelHeaderComSombreado
        Me.Table2.ColumnGroups.Add(tableGroup1)
        Me.Table2.ColumnGroups.Add(tableGroup2)
        Me.Table2.ColumnGroups.Add(tableGroup4)
        Me.Table2.ColumnHeadersPrintOnEveryPage = True
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox77, Me.TextBox27, Me.TextBox29, Me.TextBox31, Me.TextBox33, Me.TextBox35, Me.TextBox37, Me.TextBox39, Me.TextBox41, Me.TextBox43, Me.TextBox45, Me.TextBox47, Me.TextBox49, Me.TextBox51, Me.TextBox53, Me.TextBox55, Me.TextBox57, Me.TextBox11, Me.TextBox14, Me.TextBox17, Me.TextBox18, Me.TextBox5, Me.TextBox1, Me.TextBox3, Me.PanelHeaderComSombreado, Me.txtCol1, Me.txtCol2, Me.txtCol3, Me.txtCol4, Me.txtCol5, Me.txtCol6, Me.txtCol7, Me.txtCol8, Me.txtCol9, Me.txtCol10, Me.txtCol11, Me.txtCol12, Me.txtCol13, Me.txtCol14, Me.txtCol15, Me.txtCol16, Me.txtCol17, Me.txtCol18, Me.txtCol19, Me.txtCol20})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table2.Name = "Table2"
        detailTableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup1.Name = "detailTableGroup1"
        Me.Table2.RowGroups.Add(detailTableGroup1)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699804306030273R), Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R))
        Me.Table2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid

        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox77.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1798759698867798R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox77.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox77.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox77.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox77.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox77.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.Value = "= Fields.Numero"

        Me.TextBox27.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5222311019897461R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox27.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox27.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox27.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "= Fields.Nome"

        Me.TextBox29.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox29.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox29.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox29.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.StyleName = ""
        Me.TextBox29.Value = "= GetItemCampo(Fields.Campos, 0)"

        Me.TextBox31.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox31.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox31.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox31.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.StyleName = ""
        Me.TextBox31.Value = "= GetItemCampo(Fields.Campos,1)"

        Me.TextBox33.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox33.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox33.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox33.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.StyleName = ""
        Me.TextBox33.Value = "= GetItemCampo(Fields.Campos,2)"

        Me.TextBox35.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox35.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox35.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox35.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.StyleName = ""
        Me.TextBox35.Value = "= GetItemCampo(Fields.Campos, 3)"

        Me.TextBox37.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox37.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox37.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox37.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox37.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox37.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.StyleName = ""
        Me.TextBox37.Value = "= GetItemCampo(Fields.Campos, 4)"

        Me.TextBox39.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox39.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox39.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox39.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox39.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox39.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox39.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox39.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox39.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.StyleName = ""
        Me.TextBox39.Value = "= GetItemCampo(Fields.Campos, 5)"

        Me.TextBox41.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox41.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox41.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox41.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox41.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox41.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.StyleName = ""
        Me.TextBox41.Value = "= GetItemCampo(Fields.Campos, 6)"

        Me.TextBox43.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox43.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox43.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox43.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox43.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox43.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.StyleName = ""
        Me.TextBox43.Value = "= GetItemCampo(Fields.Campos,7)"

        Me.TextBox45.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox45.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox45.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox45.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox45.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox45.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.StyleName = ""
        Me.TextBox45.Value = "= GetItemCampo(Fields.Campos, 8)"

        Me.TextBox47.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox47.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox47.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox47.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Style.Visible = True
        Me.TextBox47.StyleName = ""
        Me.TextBox47.Value = "= GetItemCampo(Fields.Campos, 9)"

        Me.TextBox49.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998842716217041R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox49.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox49.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox49.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox49.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.Style.Visible = True
        Me.TextBox49.StyleName = ""
        Me.TextBox49.Value = "= GetItemCampo(Fields.Campos, 10)"

        Me.TextBox51.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998842716217041R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox51.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox51.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox51.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox51.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.Style.Visible = True
        Me.TextBox51.StyleName = ""
        Me.TextBox51.Value = "= GetItemCampo(Fields.Campos, 11)"

        Me.TextBox53.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998845100402832R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox53.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox53.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox53.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox53.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.StyleName = ""
        Me.TextBox53.Value = "= GetItemCampo(Fields.Campos, 12)"

        Me.TextBox55.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox55.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox55.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox55.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox55.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.StyleName = ""
        Me.TextBox55.Value = "= GetItemCampo(Fields.Campos, 13)"

        Me.TextBox57.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox57.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox57.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox57.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox57.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.StyleName = ""
        Me.TextBox57.Value = "= GetItemCampo(Fields.Campos, 14)"

        Me.TextBox11.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox11.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox11.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox11.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.StyleName = ""
        Me.TextBox11.Value = "= GetItemCampo(Fields.Campos, 17)"

        Me.TextBox14.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998845100402832R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox14.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox14.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.StyleName = ""
        Me.TextBox14.Value = "= GetItemCampo(Fields.Campos, 18)"

        Me.TextBox17.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox17.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox17.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.StyleName = ""
        Me.TextBox17.Value = "= GetItemCampo(Fields.Campos, 19)"

        Me.TextBox18.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox18.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox18.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.StyleName = ""
        Me.TextBox18.Value = "= GetItemCampo(Fields.Campos, 15)"

        Me.TextBox5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox5.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    End Sub

#End Region
End Class
