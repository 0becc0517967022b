Partial Class EFA015_RelacaoHorasFrequentadasAlunosComPercentagemETempos
    Inherits Telerik.Reporting.Report

#Region "Component Designer generated code"
    Private Sub InitializeComponentPart3()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule19 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule20 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule21 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule22 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule23 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule24 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule25 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim sizeU1 As Telerik.Reporting.Drawing.SizeU
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox22)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox25)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox27)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox30)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox32)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox35)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox52)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox55)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox26)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox36)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox41)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox47)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox37)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox74)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox77)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox86)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox89)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox100)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox101)
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox12
        tableGroup1.Name = "tableGroup1"
        tableGroup1.ReportItem = Me.TextBox13
        group3.Name = "group3"
        group3.ReportItem = Me.TextBox9
        group2.Name = "group2"
        group2.ReportItem = Me.TextBox6
        group28.Name = "group28"
        group28.ReportItem = Me.TextBox23
        group30.Name = "group30"
        group30.ReportItem = Me.TextBox34
        ' Disciplina 1
        tableGroup2.ChildGroups.Add(group3)
        tableGroup2.ChildGroups.Add(group2)
        tableGroup2.ChildGroups.Add(group28)
        tableGroup2.ChildGroups.Add(group30)
        tableGroup2.Name = "tableGroup2"
        tableGroup2.ReportItem = Me.txtDisc1
        group4.Name = "group4"
        group4.ReportItem = Me.TextBox102
        group6.Name = "group6"
        group6.ReportItem = Me.TextBox14
        group32.Name = "group32"
        group32.ReportItem = Me.TextBox21
        group34.Name = "group34"
        group34.ReportItem = Me.TextBox80
        ' Disciplina 2
        group1.ChildGroups.Add(group4)
        group1.ChildGroups.Add(group6)
        group1.ChildGroups.Add(group32)
        group1.ChildGroups.Add(group34)
        group1.Name = "group1"
        group1.ReportItem = Me.txtDisc2
        group7.Name = "group7"
        group7.ReportItem = Me.TextBox4
        group9.Name = "group9"
        group9.ReportItem = Me.TextBox31
        group29.Name = "group29"
        group29.ReportItem = Me.TextBox40
        group33.Name = "group33"
        group33.ReportItem = Me.TextBox45
        ' Disciplina 3
        group5.ChildGroups.Add(group7)
        group5.ChildGroups.Add(group9)
        group5.ChildGroups.Add(group29)
        group5.ChildGroups.Add(group33)
        group5.Name = "group5"
        group5.ReportItem = Me.txtDisc3
        group10.Name = "group10"
        group10.ReportItem = Me.TextBox29
        group12.Name = "group12"
        group12.ReportItem = Me.TextBox19
        group31.Name = "group31"
        group31.ReportItem = Me.TextBox33
        group36.Name = "group36"
        group36.ReportItem = Me.TextBox50
        ' Disciplina 4
        group8.ChildGroups.Add(group10)
        group8.ChildGroups.Add(group12)
        group8.ChildGroups.Add(group31)
        group8.ChildGroups.Add(group36)
        group8.Name = "group8"
        group8.ReportItem = Me.txtDisc4
        group13.Name = "group13"
        group13.ReportItem = Me.TextBox16
        group15.Name = "group15"
        group15.ReportItem = Me.TextBox24
        group35.Name = "group35"
        group35.ReportItem = Me.TextBox42
        group38.Name = "group38"
        group38.ReportItem = Me.TextBox83
        ' Disciplina 5
        group11.ChildGroups.Add(group13)
        group11.ChildGroups.Add(group15)
        group11.ChildGroups.Add(group35)
        group11.ChildGroups.Add(group38)
        group11.Name = "group11"
        group11.ReportItem = Me.txtDisc5
        group25.Name = "group25"
        group25.ReportItem = Me.TextBox18
        group27.Name = "group27"
        group27.ReportItem = Me.TextBox28
        group37.Name = "group37"
        group37.ReportItem = Me.TextBox38
        ' Somatórios
        group23.ChildGroups.Add(group25)
        group23.ChildGroups.Add(group27)
        group23.ChildGroups.Add(group37)
        group23.Name = "group23"
        group23.ReportItem = Me.TextBox48
        Me.Table1.ColumnGroups.Add(tableGroup)
        Me.Table1.ColumnGroups.Add(tableGroup1)
        Me.Table1.ColumnGroups.Add(tableGroup2)
        Me.Table1.ColumnGroups.Add(group1)
        Me.Table1.ColumnGroups.Add(group5)
        Me.Table1.ColumnGroups.Add(group8)
        Me.Table1.ColumnGroups.Add(group11)
        Me.Table1.ColumnGroups.Add(group23)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.TextBox8, Me.TextBox10, Me.TextBox15, Me.TextBox17, Me.TextBox20, Me.TextBox22, Me.TextBox25, Me.TextBox27, Me.TextBox30, Me.TextBox32, Me.TextBox35, Me.TextBox52, Me.TextBox55, Me.TextBox26, Me.TextBox36, Me.TextBox41, Me.TextBox47, Me.TextBox37, Me.TextBox74, Me.TextBox77, Me.TextBox86, Me.TextBox89, Me.TextBox100, Me.TextBox101, Me.TextBox12, Me.TextBox13, Me.txtDisc1, Me.TextBox9, Me.TextBox6, Me.TextBox23, Me.TextBox34, Me.txtDisc2, Me.TextBox102, Me.TextBox14, Me.TextBox21, Me.TextBox80, Me.txtDisc3, Me.TextBox4, Me.TextBox31, Me.TextBox40, Me.TextBox45, Me.txtDisc4, Me.TextBox29, Me.TextBox19, Me.TextBox33, Me.TextBox50, Me.txtDisc5, Me.TextBox16, Me.TextBox24, Me.TextBox42, Me.TextBox83, Me.TextBox48, Me.TextBox18, Me.TextBox28, Me.TextBox38})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        ' Detail group
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailTableGroup)
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Table1.Size = sizeU1
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox5.Name = "TextBox5"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1003966331481934R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox5.Size = sizeU1
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "=Fields.NumeroProcesso"
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule2.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.TextBox8.Name = "TextBox8"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.902133464813232R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox8.Size = sizeU1
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "=Fields.NomeAluno"
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        Me.TextBox10.Format = "{0:N2}"
        Me.TextBox10.Name = "TextBox10"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8503071665763855R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox10.Size = sizeU1
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "=Fields.HFrequentadas_1"
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule4.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.TextBox15.Format = "{0:N2}"
        Me.TextBox15.Name = "TextBox15"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8503071665763855R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox15.Size = sizeU1
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.StyleName = ""
        Me.TextBox15.Value = "=Fields.HFaltas_1"
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule5.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox17.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox17.Format = "{0:N2}"
        Me.TextBox17.Name = "TextBox17"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8503071665763855R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox17.Size = sizeU1
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.StyleName = ""
        Me.TextBox17.Value = "=Fields.HFrequentadas_2"
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule6.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox20.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6})
        Me.TextBox20.Format = "{0:N2}"
        Me.TextBox20.Name = "TextBox20"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.850307047367096R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox20.Size = sizeU1
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.StyleName = ""
        Me.TextBox20.Value = "=Fields.HFaltas_2"
        formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule7.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox22.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7})
        Me.TextBox22.Format = "{0:N2}"
        Me.TextBox22.Name = "TextBox22"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8503069281578064R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox22.Size = sizeU1
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.StyleName = ""
        Me.TextBox22.Value = "=Fields.HFrequentadas_3"
        formattingRule8.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule8.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox25.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8})
        Me.TextBox25.Format = "{0:N2}"
        Me.TextBox25.Name = "TextBox25"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8503069281578064R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox25.Size = sizeU1
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.StyleName = ""
        Me.TextBox25.Value = "=Fields.HFaltas_3"
        formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule9.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox27.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule9})
        Me.TextBox27.Format = "{0:N2}"
        Me.TextBox27.Name = "TextBox27"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8503067493438721R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox27.Size = sizeU1
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.StyleName = ""
        Me.TextBox27.Value = "=Fields.HFrequentadas_4"
        formattingRule10.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule10.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox30.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule10})
        Me.TextBox30.Format = "{0:N2}"
        Me.TextBox30.Name = "TextBox30"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8503067493438721R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox30.Size = sizeU1
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.StyleName = ""
        Me.TextBox30.Value = "=Fields.HFaltas_4"
        formattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule11.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox32.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule11})
        Me.TextBox32.Format = "{0:N2}"
        Me.TextBox32.Name = "TextBox32"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8503067493438721R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox32.Size = sizeU1
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.StyleName = ""
        Me.TextBox32.Value = "=Fields.HFrequentadas_5"
        formattingRule12.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule12.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox35.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule12})
        Me.TextBox35.Format = "{0:N2}"
        Me.TextBox35.Name = "TextBox35"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8503067493438721R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox35.Size = sizeU1
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.StyleName = ""
        Me.TextBox35.Value = "=Fields.HFaltas_5"
        formattingRule13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule13.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox52.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13})
        Me.TextBox52.Format = "{0:N2}"
        Me.TextBox52.Name = "TextBox52"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2304441928863525R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox52.Size = sizeU1
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.StyleName = ""
        Me.TextBox52.Value = "=Fields.Total_HFrequentadas"
        formattingRule14.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule14.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox55.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule14})
        Me.TextBox55.Format = "{0:N2}"
        Me.TextBox55.Name = "TextBox55"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2304439544677734R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox55.Size = sizeU1
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.StyleName = ""
        Me.TextBox55.Value = "=Fields.Total_HFaltas"
        formattingRule15.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule15.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox26.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule15})
        Me.TextBox26.Format = "{0:N2}"
        Me.TextBox26.Name = "TextBox26"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8503071665763855R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox26.Size = sizeU1
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.StyleName = ""
        Me.TextBox26.Value = "=Fields.TFaltas_1"
        formattingRule16.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule16.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox36.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule16})
        Me.TextBox36.Format = "{0:N2}"
        Me.TextBox36.Name = "TextBox36"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8503071665763855R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox36.Size = sizeU1
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.StyleName = ""
        Me.TextBox36.Value = "=Fields.PFaltas_1"
        formattingRule17.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule17.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox41.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule17})
        Me.TextBox41.Format = "{0:N2}"
        Me.TextBox41.Name = "TextBox41"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8503069281578064R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox41.Size = sizeU1
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.StyleName = ""
        Me.TextBox41.Value = "=Fields.TFaltas_2"
        formattingRule18.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule18.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox47.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule18})
        Me.TextBox47.Format = "{0:N2}"
        Me.TextBox47.Name = "TextBox47"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8503069281578064R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox47.Size = sizeU1
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.StyleName = ""
        Me.TextBox47.Value = "=Fields.PFaltas_2"
        formattingRule19.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule19.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox37.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox37.Format = "{0:N2}"
        Me.TextBox37.Name = "TextBox37"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8503067493438721R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox37.Size = sizeU1
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.StyleName = ""
        Me.TextBox37.Value = "=Fields.TFaltas_3"
        formattingRule20.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule20.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox74.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule20})
        Me.TextBox74.Format = "{0:N2}"
        Me.TextBox74.Name = "TextBox74"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8503069281578064R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox74.Size = sizeU1
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox74.StyleName = ""
        Me.TextBox74.Value = "=Fields.PFaltas_3"
        formattingRule21.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule21.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox77.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule21})
        Me.TextBox77.Format = "{0:N2}"
        Me.TextBox77.Name = "TextBox77"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8503067493438721R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox77.Size = sizeU1
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.StyleName = ""
        Me.TextBox77.Value = "=Fields.TFaltas_4"
        formattingRule22.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule22.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox86.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule22})
        Me.TextBox86.Format = "{0:N2}"
        Me.TextBox86.Name = "TextBox86"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8503067493438721R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox86.Size = sizeU1
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.StyleName = ""
        Me.TextBox86.Value = "=Fields.PFaltas_4"
        formattingRule23.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule23.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox89.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23})
        Me.TextBox89.Format = "{0:N2}"
        Me.TextBox89.Name = "TextBox89"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8503067493438721R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox89.Size = sizeU1
        Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox89.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox89.StyleName = ""
        Me.TextBox89.Value = "=Fields.TFaltas_5"
        formattingRule24.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule24.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox100.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule24})
        Me.TextBox100.Format = "{0:N2}"
        Me.TextBox100.Name = "TextBox100"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8503067493438721R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox100.Size = sizeU1
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.StyleName = ""
        Me.TextBox100.Value = "=Fields.PFaltas_5"
        formattingRule25.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule25.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox101.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule25})
        Me.TextBox101.Format = "{0:N2}"
        Me.TextBox101.Name = "TextBox101"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.230444073677063R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox101.Size = sizeU1
        Me.TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox101.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox101.StyleName = ""
        Me.TextBox101.Value = "=Fields.Total_TFaltas"
        ' Add PageHeader
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.800000190734863R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape1, Me.Shape2, Me.txtNomeEscola, Me.TextBox7, Me.txtEFA, Me.TextBox11, Me.txtCurso, Me.TextBox1, Me.txtAnoInicio, Me.TextBox3, Me.txtAnoFim, Me.txtTurma, Me.TextBox2, Me.pbLogoCentral, Me.pbLogoDireita, Me.pbLogoEsquerda})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(2.463749647140503R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Size = sizeU1
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(2.596041440963745R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Size = sizeU1
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(1.987499713897705R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Size = sizeU1
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.700199604034424R), Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R))
        Me.TextBox7.Name = "TextBox7"
    End Sub

#End Region 'Component Designer generated code
End Class
