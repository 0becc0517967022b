Partial Public Class P36
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart4()
        Dim FormattingRule1 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule3 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule4 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule5 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule6 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule7 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup1 As New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As New Telerik.Reporting.TableGroup()
        Dim TableGroup11 As New Telerik.Reporting.TableGroup()
        Dim TableGroup12 As New Telerik.Reporting.TableGroup()
        Dim TableGroup13 As New Telerik.Reporting.TableGroup()
        Dim TableGroup14 As New Telerik.Reporting.TableGroup()
        Dim TableGroup15 As New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As New Telerik.Reporting.TableGroup()
        Dim TableGroup17 As New Telerik.Reporting.TableGroup()
        Dim TableGroup18 As New Telerik.Reporting.TableGroup()
        Dim TableGroup19 As New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As New Telerik.Reporting.TableGroup()
        Dim TableGroup21 As New Telerik.Reporting.TableGroup()
        Dim TableGroup22 As New Telerik.Reporting.TableGroup()
        Dim TableGroup23 As New Telerik.Reporting.TableGroup()
        Dim TableGroup24 As New Telerik.Reporting.TableGroup()
        Dim TableGroup25 As New Telerik.Reporting.TableGroup()
        Dim TableGroup26 As New Telerik.Reporting.TableGroup()
        Dim TableGroup27 As New Telerik.Reporting.TableGroup()
        Dim TableGroup28 As New Telerik.Reporting.TableGroup()
        Dim TableGroup29 As New Telerik.Reporting.TableGroup()
        Dim TableGroup30 As New Telerik.Reporting.TableGroup()
        Dim TableGroup31 As New Telerik.Reporting.TableGroup()
        Dim FormattingRule8 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule9 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule10 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule11 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule12 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule13 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule14 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule15 As New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox23
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule1.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox23.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox23.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox23.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox23.Style.Color = System.Drawing.Color.Gray
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox23.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox23.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "= VerificaDados(Fields.Ano2MR)"
        '
        'TextBox24
        '
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule2.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox24.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox24.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox24.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox24.Style.Color = System.Drawing.Color.Gray
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox24.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox24.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "= VerificaDados(Fields.Ano2MC)"
        '
        'TextBox25
        '
        FormattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule3.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox25.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox25.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox25.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox25.Style.Color = System.Drawing.Color.Gray
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox25.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox25.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "= VerificaDados(Fields.Ano1MR)"
        '
        'TextBox26
        '
        FormattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule4.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox26.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule4})
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox26.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox26.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox26.Style.Color = System.Drawing.Color.Gray
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox26.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox26.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "= VerificaDados(Fields.Ano1MC)"
        '
        'TextBox27
        '
        FormattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule5.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox27.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5})
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox27.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox27.Style.Color = System.Drawing.Color.Black
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox27.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox27.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "= VerificaDados(Fields.Ano1P4)"
        '
        'TextBox28
        '
        FormattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule6.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox28.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule6})
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox28.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox28.Style.Color = System.Drawing.Color.Black
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox28.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox28.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "= VerificaDados(Fields.Ano2P4)"
        '
        'TextBox29
        '
        FormattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule7.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox29.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule7})
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox29.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox29.Style.Color = System.Drawing.Color.Black
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox29.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox29.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "= VerificaDados(Fields.Ano3P4)"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.500000238418579R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.groupHeaderSection.KeepTogether = False
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.Style.Visible = False
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.25R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.58999991416931152R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.59000003337860107R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.59000003337860107R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.59000003337860107R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.54999935626983643R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.54999935626983643R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.54999935626983643R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.59000003337860107R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.59000003337860107R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.59000003337860107R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.59000027179718018R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.54999935626983643R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.55361121892929077R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.59000003337860107R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.59000003337860107R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.59000003337860107R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.59000003337860107R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.54999935626983643R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.54999935626983643R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995231628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.68999916315078735R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.68999993801116943R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.68999993801116943R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.68999993801116943R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox96)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox86)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox87)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox88)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox90)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox91)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox92)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox94)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox95)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox97)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox99)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox100)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox101)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox102)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox107)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox129)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox130)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox133)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox131)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox98)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox118)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox93)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox126)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox1)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox2)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox4)
        TableGroup1.Name = "tableGroup"
        TableGroup1.ReportItem = Me.TextBox103
        TableGroup3.Name = "group2"
        TableGroup3.ReportItem = Me.txtPeso1A1
        TableGroup4.Name = "group5"
        TableGroup4.ReportItem = Me.txtPeso2A1
        TableGroup5.Name = "group7"
        TableGroup5.ReportItem = Me.txtPeso3A1
        TableGroup6.Name = "group1"
        TableGroup6.ReportItem = Me.txtPeso4A1
        TableGroup7.Name = "group9"
        TableGroup7.ReportItem = Me.txtMCA1
        TableGroup8.Name = "group16"
        TableGroup8.ReportItem = Me.txtMRA1
        TableGroup9.Name = "group22"
        TableGroup9.ReportItem = Me.TextBox127
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.ChildGroups.Add(TableGroup4)
        TableGroup2.ChildGroups.Add(TableGroup5)
        TableGroup2.ChildGroups.Add(TableGroup6)
        TableGroup2.ChildGroups.Add(TableGroup7)
        TableGroup2.ChildGroups.Add(TableGroup8)
        TableGroup2.ChildGroups.Add(TableGroup9)
        TableGroup2.Name = "tableGroup1"
        TableGroup2.ReportItem = Me.txtPrimeiroAno
        TableGroup11.Name = "group3"
        TableGroup11.ReportItem = Me.txtPeso1A2
        TableGroup12.Name = "group6"
        TableGroup12.ReportItem = Me.txtPeso2A2
        TableGroup13.Name = "group10"
        TableGroup13.ReportItem = Me.txtPeso3A2
        TableGroup14.Name = "group25"
        TableGroup14.ReportItem = Me.txtPeso4A2
        TableGroup15.Name = "group12"
        TableGroup15.ReportItem = Me.txtMCA2
        TableGroup16.Name = "group21"
        TableGroup16.ReportItem = Me.txtMRA2
        TableGroup17.Name = "group24"
        TableGroup17.ReportItem = Me.TextBox108
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.ChildGroups.Add(TableGroup12)
        TableGroup10.ChildGroups.Add(TableGroup13)
        TableGroup10.ChildGroups.Add(TableGroup14)
        TableGroup10.ChildGroups.Add(TableGroup15)
        TableGroup10.ChildGroups.Add(TableGroup16)
        TableGroup10.ChildGroups.Add(TableGroup17)
        TableGroup10.Name = "tableGroup2"
        TableGroup10.ReportItem = Me.txtSegundoAno
        TableGroup19.Name = "group8"
        TableGroup19.ReportItem = Me.txtPeso1A3
        TableGroup20.Name = "group13"
        TableGroup20.ReportItem = Me.txtPeso2A3
        TableGroup21.Name = "group15"
        TableGroup21.ReportItem = Me.txtPeso3A3
        TableGroup22.Name = "group27"
        TableGroup22.ReportItem = Me.txtPeso4A3
        TableGroup23.Name = "group17"
        TableGroup23.ReportItem = Me.txtMCA3
        TableGroup24.Name = "group23"
        TableGroup24.ReportItem = Me.txtMRA3
        TableGroup25.Name = "group26"
        TableGroup25.ReportItem = Me.TextBox128
        TableGroup18.ChildGroups.Add(TableGroup19)
        TableGroup18.ChildGroups.Add(TableGroup20)
        TableGroup18.ChildGroups.Add(TableGroup21)
        TableGroup18.ChildGroups.Add(TableGroup22)
        TableGroup18.ChildGroups.Add(TableGroup23)
        TableGroup18.ChildGroups.Add(TableGroup24)
        TableGroup18.ChildGroups.Add(TableGroup25)
        TableGroup18.Name = "group4"
        TableGroup18.ReportItem = Me.txtTerceiroAno
        TableGroup26.Name = "group18"
        TableGroup26.ReportItem = Me.txtInj
        TableGroup27.Name = "group11"
        TableGroup27.ReportItem = Me.txtTotal
        TableGroup29.Name = "group19"
        TableGroup29.ReportItem = Me.txtInjMax
        TableGroup30.Name = "group20"
        TableGroup30.ReportItem = Me.txtTotalMax
        TableGroup28.ChildGroups.Add(TableGroup29)
        TableGroup28.ChildGroups.Add(TableGroup30)
        TableGroup28.Name = "group14"
        TableGroup28.ReportItem = Me.TextBox123
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnGroups.Add(TableGroup10)
        Me.Table1.ColumnGroups.Add(TableGroup18)
        Me.Table1.ColumnGroups.Add(TableGroup26)
        Me.Table1.ColumnGroups.Add(TableGroup27)
        Me.Table1.ColumnGroups.Add(TableGroup28)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox96, Me.TextBox86, Me.TextBox87, Me.TextBox88, Me.TextBox90, Me.TextBox91, Me.TextBox92, Me.TextBox94, Me.TextBox95, Me.TextBox97, Me.TextBox99, Me.TextBox100, Me.TextBox101, Me.TextBox102, Me.TextBox107, Me.TextBox129, Me.TextBox130, Me.TextBox133, Me.TextBox131, Me.TextBox98, Me.TextBox118, Me.TextBox93, Me.TextBox126, Me.TextBox1, Me.TextBox2, Me.TextBox4, Me.TextBox103, Me.txtPrimeiroAno, Me.txtPeso1A1, Me.txtPeso2A1, Me.txtPeso3A1, Me.txtPeso4A1, Me.txtMCA1, Me.txtMRA1, Me.TextBox127, Me.txtSegundoAno, Me.txtPeso1A2, Me.txtPeso2A2, Me.txtPeso3A2, Me.txtPeso4A2, Me.txtMCA2, Me.txtMRA2, Me.TextBox108, Me.txtTerceiroAno, Me.txtPeso1A3, Me.txtPeso2A3, Me.txtPeso3A3, Me.txtPeso4A3, Me.txtMCA3, Me.txtMRA3, Me.TextBox128, Me.txtInj, Me.txtTotal, Me.TextBox123, Me.txtInjMax, Me.txtTotalMax})
        Me.Table1.KeepTogether = False
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(-4.2054388416090661E-08R))
        Me.Table1.Name = "Table1"
        TableGroup31.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup31.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup31)
        Me.Table1.RowHeadersPrintOnEveryPage = True
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.993606567382813R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Table1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox96
        '
        FormattingRule8.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule8.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox96.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8})
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.25R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox96.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox96.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.Color = System.Drawing.Color.Black
        Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox96.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox96.Value = "= Fields.Disciplina"
        '
        'TextBox86
        '
        FormattingRule9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule9.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox86.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule9})
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.58999997377395629R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox86.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox86.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox86.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox86.Style.Color = System.Drawing.Color.Green
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox86.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox86.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.Value = "= VerificaDados(Fields.Ano1P1)"
        '
        'TextBox87
        '
        FormattingRule10.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule10.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox87.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule10})
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.58999997377395629R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox87.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox87.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox87.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox87.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox87.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox87.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox87.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox87.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox87.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox87.Value = "= VerificaDados(Fields.Ano1P2)"
        '
        'TextBox88
        '
        FormattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule11.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox88.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11})
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.59000003337860107R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox88.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox88.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox88.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox88.Style.Color = System.Drawing.Color.Navy
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox88.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox88.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox88.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.Value = "= VerificaDados(Fields.Ano1P3)"
        '
        'TextBox90
        '
        FormattingRule12.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule12.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox90.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule12})
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.58999997377395629R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox90.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox90.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox90.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox90.Style.Color = System.Drawing.Color.Green
        Me.TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox90.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox90.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox90.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox90.Value = "= VerificaDados(Fields.Ano2P1)"
        '
        'TextBox91
        '
        FormattingRule13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule13.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox91.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule13})
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.58999997377395629R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox91.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox91.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox91.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox91.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox91.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox91.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "= VerificaDados(Fields.Ano2P2)"
        '
        'TextBox92
        '
        FormattingRule14.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule14.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox92.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule14})
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.59000003337860107R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox92.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox92.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox92.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox92.Style.Color = System.Drawing.Color.Navy
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox92.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox92.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.Value = "= VerificaDados(Fields.Ano2P3)"
        '
        'TextBox94
        '
        FormattingRule15.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule15.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox94.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15})
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.58999997377395629R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.Silver
    End Sub

End Class
