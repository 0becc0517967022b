Partial Class P25
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for telerik Reporting designer support - do not change
    '''the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponentPart3()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim detailTableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule19 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox121)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox122)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox123)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox124)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox125)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox126)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox127)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox128)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox129)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox130)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox131)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox132)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox133)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox134)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox135)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox136)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox137)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox138)
        group1.Name = "tableGroup"
        group1.ReportItem = Me.TextBox166
        group3.Name = "group26"
        group3.ReportItem = Me.TextBox41
        group4.Name = "group27"
        group4.ReportItem = Me.TextBox40
        group2.ChildGroups.Add(group3)
        group2.ChildGroups.Add(group4)
        group2.Name = "tableGroup1"
        group2.ReportItem = Me.txtSet
        group6.Name = "group28"
        group6.ReportItem = Me.TextBox4
        group7.Name = "group29"
        group7.ReportItem = Me.TextBox6
        group5.ChildGroups.Add(group6)
        group5.ChildGroups.Add(group7)
        group5.Name = "group1"
        group5.ReportItem = Me.txtOut
        group9.Name = "group30"
        group9.ReportItem = Me.TextBox8
        group10.Name = "group31"
        group10.ReportItem = Me.TextBox7
        group8.ChildGroups.Add(group9)
        group8.ChildGroups.Add(group10)
        group8.Name = "group3"
        group8.ReportItem = Me.txtNov
        group12.Name = "group32"
        group12.ReportItem = Me.TextBox14
        group13.Name = "group33"
        group13.ReportItem = Me.TextBox13
        group11.ChildGroups.Add(group12)
        group11.ChildGroups.Add(group13)
        group11.Name = "group5"
        group11.ReportItem = Me.txtDez
        group15.Name = "group34"
        group15.ReportItem = Me.TextBox11
        group16.Name = "group35"
        group16.ReportItem = Me.TextBox12
        group14.ChildGroups.Add(group15)
        group14.ChildGroups.Add(group16)
        group14.Name = "group7"
        group14.ReportItem = Me.txtJan
        group18.Name = "group36"
        group18.ReportItem = Me.TextBox26
        group19.Name = "group37"
        group19.ReportItem = Me.TextBox25
        group17.ChildGroups.Add(group18)
        group17.ChildGroups.Add(group19)
        group17.Name = "group9"
        group17.ReportItem = Me.txtFev
        group21.Name = "group38"
        group21.ReportItem = Me.TextBox23
        group22.Name = "group39"
        group22.ReportItem = Me.TextBox24
        group20.ChildGroups.Add(group21)
        group20.ChildGroups.Add(group22)
        group20.Name = "group11"
        group20.ReportItem = Me.txtMar
        group24.Name = "group40"
        group24.ReportItem = Me.TextBox17
        group25.Name = "group41"
        group25.ReportItem = Me.TextBox18
        group23.ChildGroups.Add(group24)
        group23.ChildGroups.Add(group25)
        group23.Name = "group13"
        group23.ReportItem = Me.txtAbr
        group27.Name = "group42"
        group27.ReportItem = Me.TextBox20
        group28.Name = "group43"
        group28.ReportItem = Me.TextBox19
        group26.ChildGroups.Add(group27)
        group26.ChildGroups.Add(group28)
        group26.Name = "group15"
        group26.ReportItem = Me.txtMai
        group30.Name = "group44"
        group30.ReportItem = Me.TextBox29
        group31.Name = "group45"
        group31.ReportItem = Me.TextBox30
        group29.ChildGroups.Add(group30)
        group29.ChildGroups.Add(group31)
        group29.Name = "group17"
        group29.ReportItem = Me.txtJun
        group33.Name = "group46"
        group33.ReportItem = Me.TextBox32
        group34.Name = "group47"
        group34.ReportItem = Me.TextBox31
        group32.ChildGroups.Add(group33)
        group32.ChildGroups.Add(group34)
        group32.Name = "group19"
        group32.ReportItem = Me.txtJul
        group36.Name = "group48"
        group36.ReportItem = Me.TextBox38
        group37.Name = "group49"
        group37.ReportItem = Me.TextBox37
        group35.ChildGroups.Add(group36)
        group35.ChildGroups.Add(group37)
        group35.Name = "group21"
        group35.ReportItem = Me.txtAgo
        group39.Name = "group50"
        group39.ReportItem = Me.TextBox35
        group40.Name = "group51"
        group40.ReportItem = Me.TextBox36
        group38.ChildGroups.Add(group39)
        group38.ChildGroups.Add(group40)
        group38.Name = "group23"
        group38.ReportItem = Me.TextBox34
        Me.Table1.ColumnGroups.Add(group1)
        Me.Table1.ColumnGroups.Add(group2)
        Me.Table1.ColumnGroups.Add(group5)
        Me.Table1.ColumnGroups.Add(group8)
        Me.Table1.ColumnGroups.Add(group11)
        Me.Table1.ColumnGroups.Add(group14)
        Me.Table1.ColumnGroups.Add(group17)
        Me.Table1.ColumnGroups.Add(group20)
        Me.Table1.ColumnGroups.Add(group23)
        Me.Table1.ColumnGroups.Add(group26)
        Me.Table1.ColumnGroups.Add(group29)
        Me.Table1.ColumnGroups.Add(group32)
        Me.Table1.ColumnGroups.Add(group35)
        Me.Table1.ColumnGroups.Add(group38)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox112, Me.TextBox113, Me.TextBox114, Me.TextBox115, Me.TextBox116, Me.TextBox117, Me.TextBox118, Me.TextBox119, Me.TextBox120, Me.TextBox121, Me.TextBox122, Me.TextBox123, Me.TextBox124, Me.TextBox125, Me.TextBox126, Me.TextBox127, Me.TextBox128, Me.TextBox129, Me.TextBox130, Me.TextBox131, Me.TextBox132, Me.TextBox133, Me.TextBox134, Me.TextBox135, Me.TextBox136, Me.TextBox137, Me.TextBox138, Me.TextBox166, Me.txtSet, Me.TextBox41, Me.TextBox40, Me.txtOut, Me.TextBox4, Me.TextBox6, Me.txtNov, Me.TextBox8, Me.TextBox7, Me.txtDez, Me.TextBox14, Me.TextBox13, Me.txtJan, Me.TextBox11, Me.TextBox12, Me.txtFev, Me.TextBox26, Me.TextBox25, Me.txtMar, Me.TextBox23, Me.TextBox24, Me.txtAbr, Me.TextBox17, Me.TextBox18, Me.txtMai, Me.TextBox20, Me.TextBox19, Me.txtJun, Me.TextBox29, Me.TextBox30, Me.txtJul, Me.TextBox32, Me.TextBox31, Me.txtAgo, Me.TextBox38, Me.TextBox37, Me.TextBox34, Me.TextBox35, Me.TextBox36})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table1.Name = "Table1"
        detailTableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup1.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailTableGroup1)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.670000076293945R), Telerik.Reporting.Drawing.Unit.Cm(1.7000004053115845R))
        Me.Table1.Sortings.Add(New Telerik.Reporting.Sorting("= Fields.Docente", Telerik.Reporting.SortDirection.Asc))
        Me.Table1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.Table1.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox112.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5056552886962891R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox112.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox112.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox112.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox112.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox112.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox112.Value = "= Fields.Docente"
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule2.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox113.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.TextBox113.Format = ""
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6392250657081604R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox113.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox113.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox113.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox113.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox113.Style.Color = System.Drawing.Color.Green
        Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox113.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox113.Value = "= VerificaT(Fields.T1)"
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox114.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        Me.TextBox114.Format = "{0:0.00}"
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9888013601303101R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox114.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox114.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox114.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox114.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox114.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox114.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox114.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox114.Value = "= VerificaDados(Fields.H1)"
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule4.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox115.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.TextBox115.Format = ""
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6392250657081604R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox115.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox115.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox115.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox115.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox115.Style.Color = System.Drawing.Color.Green
        Me.TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox115.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox115.Value = "= VerificaT(Fields.T2)"
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule5.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox116.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox116.Format = "{0:0.00}"
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9888013601303101R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox116.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox116.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox116.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox116.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox116.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox116.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox116.Value = "= VerificaDados(Fields.H2)"
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule6.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox117.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6})
        Me.TextBox117.Format = ""
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6392250657081604R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox117.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox117.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox117.Style.Color = System.Drawing.Color.Green
        Me.TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox117.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox117.Value = "= VerificaT(Fields.T3)"
        formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule7.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox118.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7})
        Me.TextBox118.Format = "{0:0.00}"
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9888013601303101R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox118.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox118.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox118.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox118.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox118.Value = "= VerificaDados(Fields.H3)"
        formattingRule8.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule8.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox119.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8})
        Me.TextBox119.Format = ""
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6392250657081604R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox119.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox119.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox119.Style.Color = System.Drawing.Color.Green
        Me.TextBox119.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox119.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox119.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox119.Value = "= VerificaT(Fields.T4)"
        formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule9.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox120.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule9})
        Me.TextBox120.Format = "{0:0.00}"
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9888013601303101R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox120.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox120.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox120.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox120.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox120.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox120.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox120.Value = "= VerificaDados(Fields.H4)"
        formattingRule10.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule10.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox121.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule10})
        Me.TextBox121.Format = ""
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6392250657081604R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox121.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox121.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox121.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox121.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox121.Style.Color = System.Drawing.Color.Green
        Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox121.Value = "= VerificaT(Fields.T5)"
        formattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule11.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox122.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule11})
        Me.TextBox122.Format = "{0:0.00}"
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9888013601303101R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox122.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox122.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox122.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox122.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox122.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox122.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox122.Value = "= VerificaDados(Fields.H5)"
        formattingRule12.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule12.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox123.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule12})
        Me.TextBox123.Format = ""
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6392250657081604R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox123.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox123.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox123.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox123.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox123.Style.Color = System.Drawing.Color.Green
        Me.TextBox123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox123.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox123.Value = "= VerificaT(Fields.T6)"
        formattingRule13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule13.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox124.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13})
        Me.TextBox124.Format = "{0:0.00}"
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9888013601303101R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox124.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox124.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox124.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox124.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox124.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox124.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox124.Value = "= VerificaDados(Fields.H6)"
        formattingRule14.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule14.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox125.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule14})
        Me.TextBox125.Format = ""
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6392250657081604R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox125.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox125.Style.Color = System.Drawing.Color.Green
        Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox125.Value = "= VerificaT(Fields.T7)"
        formattingRule15.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule15.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox126.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule15})
        Me.TextBox126.Format = "{0:0.00}"
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9888013601303101R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox126.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox126.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox126.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox126.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox126.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox126.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox126.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox126.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox126.Value = "= VerificaDados(Fields.H7)"
        formattingRule16.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule16.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox127.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule16})
        Me.TextBox127.Format = ""
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6392250657081604R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox127.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox127.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox127.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox127.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox127.Style.Color = System.Drawing.Color.Green
        Me.TextBox127.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox127.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox127.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox127.Value = "= VerificaT(Fields.T8)"
        formattingRule17.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule17.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox128.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule17})
        Me.TextBox128.Format = "{0:0.00}"
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9888012409210205R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox128.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.Value = "= VerificaDados(Fields.H8)"
        formattingRule18.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule18.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox129.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule18})
        Me.TextBox129.Format = ""
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6392250657081604R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox129.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox129.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox129.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox129.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox129.Style.Color = System.Drawing.Color.Green
        Me.TextBox129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox129.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox129.Value = "= VerificaT(Fields.T9)"
        formattingRule19.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule19.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox130.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox130.Format = "{0:0.00}"
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9888012409210205R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox130.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox130.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox130.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox130.Value = "= VerificaDados(Fields.H9)"
    End Sub
End Class
