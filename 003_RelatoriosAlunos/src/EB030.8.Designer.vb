Namespace Relatorios.Alunos
Partial Class EB030
    Inherits Telerik.Reporting.Report
    
    #Region "Component Designer generated code"
    
    Private Sub InitializeComponentPart8()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        Dim tableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox1
        '
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "= Fields.Num_Matric"
        '
        'formattingRule3
        '
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.StopIfTrue = True
        formattingRule3.Style.Color = System.Drawing.Color.Navy
        formattingRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox3
        '
        Me.TextBox3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        Me.TextBox3.KeepTogether = False
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1050685644149781R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "=Fields.Num_Proc"
        '
        'TextBox162
        '
        Me.TextBox162.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.2944917678833008R), Telerik.Reporting.Drawing.Unit.Cm(3.0999996662139893R))
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0053092241287231R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.TextBox162.Style.Color = System.Drawing.Color.Gray
        Me.TextBox162.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox162.Value = "Média" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Idades"
        '
        'tblTotais18a34
        '
        Me.tblTotais18a34.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(17.21499252319336R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(58.644981384277344R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.1900019645690918R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999990463256836R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999990463256836R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999990463256836R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999990463256836R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999990463256836R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999990463256836R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999990463256836R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999990463256836R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999990463256836R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999990463256836R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999990463256836R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999990463256836R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999990463256836R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999990463256836R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999990463256836R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999990463256836R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999990463256836R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999990463256836R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999990463256836R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.839999198913574R)))
        Me.tblTotais18a34.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0R)))
        Me.tblTotais18a34.Body.SetCellContent(0, 1, Me.TextBox36)
        Me.tblTotais18a34.Body.SetCellContent(0, 2, Me.TextBox161)
        Me.tblTotais18a34.Body.SetCellContent(0, 3, Me.TextBox166)
        Me.tblTotais18a34.Body.SetCellContent(0, 4, Me.TextBox167)
        Me.tblTotais18a34.Body.SetCellContent(0, 6, Me.TextBox168)
        Me.tblTotais18a34.Body.SetCellContent(0, 5, Me.TextBox169)
        Me.tblTotais18a34.Body.SetCellContent(0, 7, Me.TextBox170)
        Me.tblTotais18a34.Body.SetCellContent(0, 8, Me.TextBox196)
        Me.tblTotais18a34.Body.SetCellContent(0, 10, Me.TextBox197)
        Me.tblTotais18a34.Body.SetCellContent(0, 9, Me.TextBox198)
        Me.tblTotais18a34.Body.SetCellContent(0, 11, Me.TextBox199)
        Me.tblTotais18a34.Body.SetCellContent(0, 12, Me.TextBox205)
        Me.tblTotais18a34.Body.SetCellContent(0, 13, Me.TextBox217)
        Me.tblTotais18a34.Body.SetCellContent(0, 15, Me.TextBox218)
        Me.tblTotais18a34.Body.SetCellContent(0, 14, Me.TextBox219)
        Me.tblTotais18a34.Body.SetCellContent(0, 18, Me.TextBox220)
        Me.tblTotais18a34.Body.SetCellContent(0, 16, Me.TextBox222)
        Me.tblTotais18a34.Body.SetCellContent(0, 17, Me.TextBox223)
        Me.tblTotais18a34.Body.SetCellContent(0, 19, Me.TextBox224)
        Me.tblTotais18a34.Body.SetCellContent(0, 0, Me.TextBox225)
        Me.tblTotais18a34.Body.SetCellContent(0, 20, Me.TextBox226)
        Me.tblTotais18a34.Body.SetCellContent(0, 21, Me.TextBox227)
        Me.tblTotais18a34.Body.SetCellContent(0, 22, Me.TextBox228)
        tableGroup35.Name = "Group17"
        tableGroup35.ReportItem = Me.TextBox229
        tableGroup36.ReportItem = Me.TextBox230
        tableGroup37.ReportItem = Me.TextBox231
        tableGroup38.ReportItem = Me.TextBox232
        tableGroup39.Name = "Group1"
        tableGroup39.ReportItem = Me.TextBox233
        tableGroup40.Name = "Group3"
        tableGroup40.ReportItem = Me.TextBox234
        tableGroup41.Name = "Group2"
        tableGroup41.ReportItem = Me.TextBox235
        tableGroup3.Name = "Group4"
        tableGroup3.ReportItem = Me.TextBox236
        tableGroup4.Name = "Group5"
        tableGroup4.ReportItem = Me.TextBox237
        tableGroup5.Name = "Group7"
        tableGroup5.ReportItem = Me.TextBox238
        tableGroup6.Name = "Group6"
        tableGroup6.ReportItem = Me.TextBox239
        tableGroup7.Name = "Group8"
        tableGroup7.ReportItem = Me.TextBox240
        tableGroup8.Name = "Group9"
        tableGroup8.ReportItem = Me.TextBox241
        tableGroup9.Name = "Group10"
        tableGroup9.ReportItem = Me.TextBox242
        tableGroup10.Name = "Group12"
        tableGroup10.ReportItem = Me.TextBox243
        tableGroup11.Name = "Group11"
        tableGroup11.ReportItem = Me.TextBox244
        tableGroup12.Name = "Group14"
        tableGroup12.ReportItem = Me.TextBox245
        tableGroup13.Name = "Group15"
        tableGroup13.ReportItem = Me.TextBox246
        tableGroup14.Name = "Group13"
        tableGroup14.ReportItem = Me.TextBox247
        tableGroup15.Name = "Group16"
        tableGroup15.ReportItem = Me.TextBox248
        tableGroup16.Name = "Group18"
        tableGroup16.ReportItem = Me.TextBox249
        tableGroup17.Name = "Group19"
        tableGroup17.ReportItem = Me.TextBox250
        tableGroup18.Name = "Group20"
        tableGroup18.ReportItem = Me.TextBox251
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup35)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup36)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup37)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup38)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup39)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup40)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup41)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup3)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup4)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup5)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup6)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup7)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup8)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup9)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup10)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup11)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup12)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup13)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup14)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup15)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup16)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup17)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup18)
        Me.tblTotais18a34.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox36, Me.TextBox161, Me.TextBox166, Me.TextBox167, Me.TextBox168, Me.TextBox169, Me.TextBox170, Me.TextBox196, Me.TextBox197, Me.TextBox198, Me.TextBox199, Me.TextBox205, Me.TextBox217, Me.TextBox218, Me.TextBox219, Me.TextBox220, Me.TextBox222, Me.TextBox223, Me.TextBox224, Me.TextBox225, Me.TextBox226, Me.TextBox227, Me.TextBox228, Me.TextBox229, Me.TextBox230, Me.TextBox231, Me.TextBox232, Me.TextBox233, Me.TextBox234, Me.TextBox235, Me.TextBox236, Me.TextBox237, Me.TextBox238, Me.TextBox239, Me.TextBox240, Me.TextBox241, Me.TextBox242, Me.TextBox243, Me.TextBox244, Me.TextBox245, Me.TextBox246, Me.TextBox247, Me.TextBox248, Me.TextBox249, Me.TextBox250, Me.TextBox251})
        Me.tblTotais18a34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.4602003097534181R))
        Me.tblTotais18a34.Name = "tblTotais18a34"
        tableGroup19.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup19.Name = "DetailGroup"
        Me.tblTotais18a34.RowGroups.Add(tableGroup19)
        Me.tblTotais18a34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.88999938964844R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.tblTotais18a34.Style.Color = System.Drawing.Color.Gray
        Me.tblTotais18a34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tblTotais18a34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox36
        '
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8644986152648926R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox161
        '
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.71899998188018799R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox166
        '
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox167
        '
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox168
        '
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox169
        '
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox170
        '
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox196
        '
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox197
        '
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox198
        '
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox199
        '
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox205
        '
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox217
        '
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox218
        '
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox219
        '
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox220
        '
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox222
        '
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox223
        '
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox224
        '
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox225
        '
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7214990854263306R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox226
        '
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox227
        '
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox228
        '
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.184000015258789R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'HeaderDisciplinas18a34
        '
        Me.HeaderDisciplinas18a34.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R)
        Me.HeaderDisciplinas18a34.Name = "HeaderDisciplinas18a34"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.0R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral, Me.Shape1, Me.Shape2, Me.pbLogoEsquerda, Me.pbLogoDireita})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5999994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.7322914600372314R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.766875267028809R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(3.8677086830139161R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tblDisciplinas1a17, Me.TextBox107, Me.tblTotais1a17})
        Me.detail.Name = "detail"
        '
        'tblDisciplinas1a17
        '
        Me.tblDisciplinas1a17.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(14.037102699279785R)))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(61.823883056640625R)))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.1921567916870117R)))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000004768371582R)))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9957914352416992R)))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9957914352416992R)))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9957914352416992R)))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000004768371582R)))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.844445228576660R)))
        Me.tblDisciplinas1a17.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R)))
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 2, Me.TextBox5)
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 10, Me.txtRowDisc8)
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 11, Me.txtRowDisc9)
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 12, Me.txtRowDisc10)
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 13, Me.txtRowDisc11)
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 14, Me.txtRowDisc12)
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 15, Me.txtRowDisc13)
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 20, Me.TextBox13)
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 22, Me.TextBox14)
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 0, Me.TextBox15)
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 1, Me.TextBox16)
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 21, Me.TextBox17)
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 16, Me.txtRowDisc14)
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 17, Me.txtRowDisc15)
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 18, Me.txtRowDisc16)
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 19, Me.txtRowDisc17)
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 3, Me.txtRowDisc1)
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 4, Me.txtRowDisc2)
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 5, Me.txtRowDisc3)
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 6, Me.txtRowDisc4)
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 7, Me.txtRowDisc5)
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 8, Me.txtRowDisc6)
        Me.tblDisciplinas1a17.Body.SetCellContent(0, 9, Me.txtRowDisc7)
        tableGroup20.ReportItem = Me.TextBox34
        tableGroup21.ReportItem = Me.TextBox35
        tableGroup22.ReportItem = Me.TextBox132
        tableGroup23.Name = "Group1"
        tableGroup23.ReportItem = Me.txtDisc1
        tableGroup24.Name = "Group2"
        tableGroup24.ReportItem = Me.txtDisc2
        tableGroup25.Name = "Group3"
        tableGroup25.ReportItem = Me.txtDisc3
        tableGroup26.Name = "Group4"
        tableGroup26.ReportItem = Me.txtDisc4
        tableGroup27.Name = "Group5"
        tableGroup27.ReportItem = Me.txtDisc5
        tableGroup28.Name = "Group6"
        tableGroup28.ReportItem = Me.txtDisc6
        tableGroup29.Name = "Group7"
        tableGroup29.ReportItem = Me.txtDisc7
        tableGroup30.Name = "Group8"
        tableGroup30.ReportItem = Me.txtDisc8
        tableGroup31.Name = "Group9"
        tableGroup31.ReportItem = Me.txtDisc9
        tableGroup32.Name = "Group10"
        tableGroup32.ReportItem = Me.txtDisc10
        tableGroup33.Name = "Group11"
        tableGroup33.ReportItem = Me.txtDisc11
        tableGroup34.Name = "Group12"
        tableGroup34.ReportItem = Me.txtDisc12
        tableGroup42.Name = "Group13"
        tableGroup42.ReportItem = Me.txtDisc13
        tableGroup43.Name = "Group15"
        tableGroup43.ReportItem = Me.txtDisc14
        tableGroup44.Name = "Group16"
        tableGroup44.ReportItem = Me.txtDisc15
        tableGroup45.Name = "Group17"
        tableGroup45.ReportItem = Me.txtDisc16
        tableGroup46.Name = "Group20"
        tableGroup46.ReportItem = Me.txtDisc17
        tableGroup47.Name = "Group18"
        tableGroup47.ReportItem = Me.TextBox60
        tableGroup48.Name = "Group14"
        tableGroup48.ReportItem = Me.txtRepetentes1a17
        tableGroup49.Name = "Group19"
        tableGroup49.ReportItem = Me.TextBox134
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup20)
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup21)
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup22)
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup23)
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup24)
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup25)
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup26)
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup27)
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup28)
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup29)
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup30)
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup31)
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup32)
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup33)
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup34)
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup42)
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup43)
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup44)
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup45)
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup46)
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup47)
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup48)
        Me.tblDisciplinas1a17.ColumnGroups.Add(tableGroup49)
        Me.tblDisciplinas1a17.ColumnHeadersPrintOnEveryPage = True
        Me.tblDisciplinas1a17.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.txtRowDisc8, Me.txtRowDisc9, Me.txtRowDisc10, Me.txtRowDisc11, Me.txtRowDisc12, Me.txtRowDisc13, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.txtRowDisc14, Me.txtRowDisc15, Me.txtRowDisc16, Me.txtRowDisc17, Me.txtRowDisc1, Me.txtRowDisc2, Me.txtRowDisc3, Me.txtRowDisc4, Me.txtRowDisc5, Me.txtRowDisc6, Me.txtRowDisc7, Me.TextBox34, Me.TextBox35, Me.TextBox132, Me.txtDisc1, Me.txtDisc2, Me.txtDisc3, Me.txtDisc4, Me.txtDisc5, Me.txtDisc6, Me.txtDisc7, Me.txtDisc8, Me.txtDisc9, Me.txtDisc10, Me.txtDisc11, Me.txtDisc12, Me.txtDisc13, Me.txtDisc14, Me.txtDisc15, Me.txtDisc16, Me.txtDisc17, Me.TextBox60, Me.txtRepetentes1a17, Me.TextBox134})
        Me.tblDisciplinas1a17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.tblDisciplinas1a17.Name = "tblDisciplinas1a17"
        tableGroup50.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup50.Name = "DetailGroup"
        Me.tblDisciplinas1a17.RowGroups.Add(tableGroup50)
        Me.tblDisciplinas1a17.RowHeadersPrintOnEveryPage = True
        Me.tblDisciplinas1a17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.88494873046875R), Telerik.Reporting.Drawing.Unit.Cm(2.4000000953674316R))
        Me.tblDisciplinas1a17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tblDisciplinas1a17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'formattingRule4
        '
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule4.StopIfTrue = True
        formattingRule4.Style.Color = System.Drawing.Color.Navy
        formattingRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        '
        'TextBox5
        '
        Me.TextBox5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.TextBox5.KeepTogether = False
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.71921491622924805R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
    End Sub
    
    #End Region
End Class
End Namespace
