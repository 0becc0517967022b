Namespace Relatorios.Alunos
Partial Public Class EB079a
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart5()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group72 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group73 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group76 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group81 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group82 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group85 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group88 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group90 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group91 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group94 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group97 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group99 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group100 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group103 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group106 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group108 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group66 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group77 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group80 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group69 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Me.Table1.Body.SetCellContent(0, 64, Me.TextBox292)
        Me.Table1.Body.SetCellContent(0, 65, Me.TextBox294)
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox19
        tableGroup1.Name = "tableGroup1"
        tableGroup1.ReportItem = Me.TextBox128
        group6.Name = "group6"
        group6.ReportItem = Me.TextBox225
        group4.Name = "group4"
        group4.ReportItem = Me.TextBox37
        group8.Name = "group8"
        group8.ReportItem = Me.TextBox29
        group3.ChildGroups.Add(group6)
        group3.ChildGroups.Add(group4)
        group3.ChildGroups.Add(group8)
        group3.Name = "group3"
        group3.ReportItem = Me.txtDisc1
        group11.Name = "group11"
        group11.ReportItem = Me.TextBox52
        group14.Name = "group14"
        group14.ReportItem = Me.TextBox66
        group17.Name = "group17"
        group17.ReportItem = Me.TextBox84
        group10.ChildGroups.Add(group11)
        group10.ChildGroups.Add(group14)
        group10.ChildGroups.Add(group17)
        group10.Name = "group10"
        group10.ReportItem = Me.txtDisc2
        group20.Name = "group20"
        group20.ReportItem = Me.TextBox139
        group23.Name = "group23"
        group23.ReportItem = Me.TextBox145
        group26.Name = "group26"
        group26.ReportItem = Me.TextBox178
        group19.ChildGroups.Add(group20)
        group19.ChildGroups.Add(group23)
        group19.ChildGroups.Add(group26)
        group19.Name = "group19"
        group19.ReportItem = Me.txtDisc3
        group29.Name = "group29"
        group29.ReportItem = Me.TextBox182
        group32.Name = "group32"
        group32.ReportItem = Me.TextBox186
        group35.Name = "group35"
        group35.ReportItem = Me.TextBox191
        group28.ChildGroups.Add(group29)
        group28.ChildGroups.Add(group32)
        group28.ChildGroups.Add(group35)
        group28.Name = "group28"
        group28.ReportItem = Me.txtDisc4
        group38.Name = "group38"
        group38.ReportItem = Me.TextBox195
        group41.Name = "group41"
        group41.ReportItem = Me.TextBox199
        group44.Name = "group44"
        group44.ReportItem = Me.TextBox203
        group37.ChildGroups.Add(group38)
        group37.ChildGroups.Add(group41)
        group37.ChildGroups.Add(group44)
        group37.Name = "group37"
        group37.ReportItem = Me.txtDisc5
        group47.Name = "group47"
        group47.ReportItem = Me.TextBox207
        group50.Name = "group50"
        group50.ReportItem = Me.TextBox211
        group53.Name = "group53"
        group53.ReportItem = Me.TextBox215
        group46.ChildGroups.Add(group47)
        group46.ChildGroups.Add(group50)
        group46.ChildGroups.Add(group53)
        group46.Name = "group46"
        group46.ReportItem = Me.txtDisc6
        group56.Name = "group56"
        group56.ReportItem = Me.TextBox237
        group59.Name = "group59"
        group59.ReportItem = Me.TextBox223
        group62.Name = "group62"
        group62.ReportItem = Me.TextBox227
        group55.ChildGroups.Add(group56)
        group55.ChildGroups.Add(group59)
        group55.ChildGroups.Add(group62)
        group55.Name = "group55"
        group55.ReportItem = Me.txtDisc7
        group64.Name = "group64"
        group64.ReportItem = Me.TextBox63
        tableGroup2.ChildGroups.Add(group3)
        tableGroup2.ChildGroups.Add(group10)
        tableGroup2.ChildGroups.Add(group19)
        tableGroup2.ChildGroups.Add(group28)
        tableGroup2.ChildGroups.Add(group37)
        tableGroup2.ChildGroups.Add(group46)
        tableGroup2.ChildGroups.Add(group55)
        tableGroup2.ChildGroups.Add(group64)
        tableGroup2.Name = "tableGroup2"
        tableGroup2.ReportItem = Me.TextBox231
        group5.Name = "group5"
        group5.ReportItem = Me.TextBox200
        group12.Name = "group12"
        group12.ReportItem = Me.TextBox192
        group16.Name = "group16"
        group16.ReportItem = Me.TextBox197
        group2.ChildGroups.Add(group5)
        group2.ChildGroups.Add(group12)
        group2.ChildGroups.Add(group16)
        group2.Name = "group2"
        group2.ReportItem = Me.txtDisc8
        group22.Name = "group22"
        group22.ReportItem = Me.TextBox201
        group27.Name = "group27"
        group27.ReportItem = Me.TextBox202
        group33.Name = "group33"
        group33.ReportItem = Me.TextBox205
        group21.ChildGroups.Add(group22)
        group21.ChildGroups.Add(group27)
        group21.ChildGroups.Add(group33)
        group21.Name = "group21"
        group21.ReportItem = Me.txtDisc9
        group39.Name = "group39"
        group39.ReportItem = Me.TextBox206
        group43.Name = "group43"
        group43.ReportItem = Me.TextBox208
        group49.Name = "group49"
        group49.ReportItem = Me.TextBox210
        group36.ChildGroups.Add(group39)
        group36.ChildGroups.Add(group43)
        group36.ChildGroups.Add(group49)
        group36.Name = "group36"
        group36.ReportItem = Me.txtDisc10
        group52.Name = "group52"
        group52.ReportItem = Me.TextBox212
        group1.ChildGroups.Add(group2)
        group1.ChildGroups.Add(group21)
        group1.ChildGroups.Add(group36)
        group1.ChildGroups.Add(group52)
        group1.Name = "group1"
        group1.ReportItem = Me.TextBox194
        group13.Name = "group13"
        group13.ReportItem = Me.TextBox285
        group24.Name = "group24"
        group24.ReportItem = Me.TextBox222
        group31.Name = "group31"
        group31.ReportItem = Me.TextBox229
        group9.ChildGroups.Add(group13)
        group9.ChildGroups.Add(group24)
        group9.ChildGroups.Add(group31)
        group9.Name = "group9"
        group9.ReportItem = Me.txtDisc11
        group42.Name = "group42"
        group42.ReportItem = Me.TextBox234
        group51.Name = "group51"
        group51.ReportItem = Me.TextBox239
        group58.Name = "group58"
        group58.ReportItem = Me.TextBox243
        group40.ChildGroups.Add(group42)
        group40.ChildGroups.Add(group51)
        group40.ChildGroups.Add(group58)
        group40.Name = "group40"
        group40.ReportItem = Me.txtDisc12
        group63.Name = "group63"
        group63.ReportItem = Me.TextBox247
        group67.Name = "group67"
        group67.ReportItem = Me.TextBox251
        group70.Name = "group70"
        group70.ReportItem = Me.TextBox255
        group61.ChildGroups.Add(group63)
        group61.ChildGroups.Add(group67)
        group61.ChildGroups.Add(group70)
        group61.Name = "group61"
        group61.ReportItem = Me.txtDisc13
        group73.Name = "group73"
        group73.ReportItem = Me.TextBox259
        group76.Name = "group76"
        group76.ReportItem = Me.TextBox263
        group79.Name = "group79"
        group79.ReportItem = Me.TextBox267
        group72.ChildGroups.Add(group73)
        group72.ChildGroups.Add(group76)
        group72.ChildGroups.Add(group79)
        group72.Name = "group72"
        group72.ReportItem = Me.txtDisc14
        group82.Name = "group82"
        group82.ReportItem = Me.TextBox271
        group85.Name = "group85"
        group85.ReportItem = Me.TextBox275
        group88.Name = "group88"
        group88.ReportItem = Me.TextBox279
        group81.ChildGroups.Add(group82)
        group81.ChildGroups.Add(group85)
        group81.ChildGroups.Add(group88)
        group81.Name = "group81"
        group81.ReportItem = Me.txtDisc15
        group91.Name = "group91"
        group91.ReportItem = Me.TextBox313
        group94.Name = "group94"
        group94.ReportItem = Me.TextBox287
        group97.Name = "group97"
        group97.ReportItem = Me.TextBox291
        group90.ChildGroups.Add(group91)
        group90.ChildGroups.Add(group94)
        group90.ChildGroups.Add(group97)
        group90.Name = "group90"
        group90.ReportItem = Me.txtDisc16
        group100.Name = "group100"
        group100.ReportItem = Me.TextBox295
        group103.Name = "group103"
        group103.ReportItem = Me.TextBox299
        group106.Name = "group106"
        group106.ReportItem = Me.TextBox303
        group99.ChildGroups.Add(group100)
        group99.ChildGroups.Add(group103)
        group99.ChildGroups.Add(group106)
        group99.Name = "group99"
        group99.ReportItem = Me.txtDisc17
        group108.Name = "group108"
        group108.ReportItem = Me.TextBox241
        group7.ChildGroups.Add(group9)
        group7.ChildGroups.Add(group40)
        group7.ChildGroups.Add(group61)
        group7.ChildGroups.Add(group72)
        group7.ChildGroups.Add(group81)
        group7.ChildGroups.Add(group90)
        group7.ChildGroups.Add(group99)
        group7.ChildGroups.Add(group108)
        group7.Name = "group7"
        group7.ReportItem = Me.TextBox226
        group25.Name = "group25"
        group25.ReportItem = Me.TextBox304
        group45.Name = "group45"
        group45.ReportItem = Me.TextBox269
        group57.Name = "group57"
        group57.ReportItem = Me.TextBox274
        group18.ChildGroups.Add(group25)
        group18.ChildGroups.Add(group45)
        group18.ChildGroups.Add(group57)
        group18.Name = "group18"
        group18.ReportItem = Me.txtDisc18
        group66.Name = "group66"
        group66.ReportItem = Me.TextBox280
        group71.Name = "group71"
        group71.ReportItem = Me.TextBox284
        group77.Name = "group77"
        group77.ReportItem = Me.TextBox290
        group65.ChildGroups.Add(group66)
        group65.ChildGroups.Add(group71)
        group65.ChildGroups.Add(group77)
        group65.Name = "group65"
        group65.ReportItem = Me.txtDisc19
        group80.Name = "group80"
        group80.ReportItem = Me.TextBox272
        group15.ChildGroups.Add(group18)
        group15.ChildGroups.Add(group65)
        group15.ChildGroups.Add(group80)
        group15.Name = "group15"
        group15.ReportItem = Me.TextBox130
        group30.Name = "group30"
        group30.ReportItem = Me.TextBox288
        group54.Name = "group54"
        group54.ReportItem = Me.TextBox286
        group69.Name = "group69"
        group69.ReportItem = Me.TextBox289
        Me.Table1.ColumnGroups.Add(tableGroup)
        Me.Table1.ColumnGroups.Add(tableGroup1)
        Me.Table1.ColumnGroups.Add(tableGroup2)
        Me.Table1.ColumnGroups.Add(group1)
        Me.Table1.ColumnGroups.Add(group7)
        Me.Table1.ColumnGroups.Add(group15)
        Me.Table1.ColumnGroups.Add(group30)
        Me.Table1.ColumnGroups.Add(group54)
        Me.Table1.ColumnGroups.Add(group69)
        Me.Table1.DataSource = Me.ObjectDataSource2
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox5, Me.txtAbcense74, Me.txtAbcense13, Me.TextBox34, Me.txtAbcense55, Me.txtAbcense71, Me.textbox79, Me.txtAbcense89, Me.txtAbcense137, Me.TextBox138, Me.txtAbcense140, Me.txtAbcense141, Me.TextBox143, Me.txtAbcense146, Me.txtAbcense147, Me.TextBox177, Me.txtAbcense179, Me.txtAbcense180, Me.TextBox181, Me.txtAbcense183, Me.txtAbcense184, Me.TextBox185, Me.TextBox187, Me.txtAbcense213, Me.txtAbcense193, Me.TextBox198, Me.txtAbcense204, Me.txtAbcense209, Me.TextBox214, Me.txtAbcense216, Me.txtAbcense217, Me.TextBox218, Me.TextBox219, Me.txtAbcense242, Me.txtAbcense224, Me.TextBox230, Me.txtAbcense235, Me.txtAbcense240, Me.TextBox244, Me.txtAbcense245, Me.txtAbcense246, Me.TextBox248, Me.txtAbcense249, Me.txtAbcense250, Me.TextBox252, Me.txtAbcense253, Me.txtAbcense254, Me.TextBox256, Me.txtAbcense257, Me.txtAbcense258, Me.TextBox260, Me.txtAbcense261, Me.txtAbcense262, Me.TextBox264, Me.TextBox265, Me.txtAbcense277, Me.txtAbcense270, Me.TextBox276, Me.txtAbcense278, Me.txtAbcense281, Me.TextBox282, Me.TextBox283, Me.TextBox293, Me.TextBox292, Me.TextBox294, Me.TextBox19, Me.TextBox128, Me.TextBox231, Me.txtDisc1, Me.TextBox225, Me.TextBox37, Me.TextBox29, Me.txtDisc2, Me.TextBox52, Me.TextBox66, Me.TextBox84, Me.txtDisc3, Me.TextBox139, Me.TextBox145, Me.TextBox178, Me.txtDisc4, Me.TextBox182, Me.TextBox186, Me.TextBox191, Me.txtDisc5, Me.TextBox195, Me.TextBox199, Me.TextBox203, Me.txtDisc6, Me.TextBox207, Me.TextBox211, Me.TextBox215, Me.txtDisc7, Me.TextBox237, Me.TextBox223, Me.TextBox227, Me.TextBox63, Me.TextBox194, Me.txtDisc8, Me.TextBox200, Me.TextBox192, Me.TextBox197, Me.txtDisc9, Me.TextBox201, Me.TextBox202, Me.TextBox205, Me.txtDisc10, Me.TextBox206, Me.TextBox208, Me.TextBox210, Me.TextBox212, Me.TextBox226, Me.txtDisc11, Me.TextBox285, Me.TextBox222, Me.TextBox229, Me.txtDisc12, Me.TextBox234, Me.TextBox239, Me.TextBox243, Me.txtDisc13, Me.TextBox247, Me.TextBox251, Me.TextBox255, Me.txtDisc14, Me.TextBox259, Me.TextBox263, Me.TextBox267, Me.txtDisc15, Me.TextBox271, Me.TextBox275, Me.TextBox279, Me.txtDisc16, Me.TextBox313, Me.TextBox287, Me.TextBox291, Me.txtDisc17, Me.TextBox295, Me.TextBox299, Me.TextBox303, Me.TextBox241, Me.TextBox130, Me.txtDisc18, Me.TextBox304, Me.TextBox269, Me.TextBox274, Me.txtDisc19, Me.TextBox280, Me.TextBox284, Me.TextBox290, Me.TextBox272, Me.TextBox288, Me.TextBox286, Me.TextBox289})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailTableGroup)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.695003509521484R), Telerik.Reporting.Drawing.Unit.Cm(1.8000004291534424R))
        Me.Table1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.NumMatric"))
        Me.TextBox2.CanGrow = False
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule1.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule1.Style.BorderColor.Left = System.Drawing.Color.Silver
        formattingRule1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule1.Style.Color = System.Drawing.Color.Navy
        formattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        formattingRule1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.Style.Color = System.Drawing.Color.Navy
        formattingRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        formattingRule3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule3})
        TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.40000042319297791R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox2.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.Color = System.Drawing.Color.Black
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = ""
        Me.TextBox5.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Nome"))
        Me.TextBox5.CanGrow = True
        Me.TextBox5.CanShrink = True
        formattingRule8.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule8.Style.Color = System.Drawing.Color.Navy
        formattingRule8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        formattingRule8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingRule8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule9.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule9.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule9.Style.Color = System.Drawing.Color.Navy
        formattingRule9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        formattingRule9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingRule9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule9})
        TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.695000171661377R), Telerik.Reporting.Drawing.Unit.Cm(0.40000039339065552R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox5.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.Color = System.Drawing.Color.Black
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.StyleName = ""
        Me.TextBox5.Value = ""
        Me.txtAbcense74.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.F1"))
        Me.txtAbcense74.CanGrow = False
        formattingRule10.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule10.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule10.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule10.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule10.Style.Color = System.Drawing.Color.Navy
        formattingRule10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        formattingRule10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule11.Style.Color = System.Drawing.Color.Navy
        formattingRule11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        formattingRule11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtAbcense74.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule10, formattingRule11})
        txtAbcense74.Name = "txtAbcense74"
        Me.txtAbcense74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.40000039339065552R))
        Me.txtAbcense74.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense74.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense74.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense74.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense74.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense74.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense74.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense74.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense74.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense74.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAbcense74.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense74.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense74.StyleName = ""
        Me.txtAbcense74.Value = ""
        Me.txtAbcense13.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.R1"))
        Me.txtAbcense13.CanGrow = False
        formattingRule12.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule12.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule12.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule12.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule12.Style.Color = System.Drawing.Color.Navy
        formattingRule12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        formattingRule12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule13.Style.Color = System.Drawing.Color.Navy
        formattingRule13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        formattingRule13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtAbcense13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule12, formattingRule13})
        txtAbcense13.Name = "txtAbcense13"
        Me.txtAbcense13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.40000042319297791R))
        Me.txtAbcense13.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense13.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense13.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense13.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense13.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense13.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAbcense13.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense13.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense13.StyleName = ""
        Me.txtAbcense13.Value = ""
        Me.TextBox34.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.N1"))
        Me.TextBox34.CanGrow = False
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule2.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule2.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule2.Style.Color = System.Drawing.Color.Navy
        formattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        formattingRule2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule4.Style.Color = System.Drawing.Color.Navy
        formattingRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        formattingRule4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox34.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2, formattingRule4})
        TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.40000039339065552R))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox34.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox34.Style.Color = System.Drawing.Color.Black
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox34.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox34.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.StyleName = ""
        Me.TextBox34.Value = ""
        Me.txtAbcense55.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.F2"))
        Me.txtAbcense55.CanGrow = False
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule5.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule5.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule5.Style.Color = System.Drawing.Color.Navy
        formattingRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        formattingRule5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule6.Style.Color = System.Drawing.Color.Navy
        formattingRule6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        formattingRule6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtAbcense55.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5, formattingRule6})
        txtAbcense55.Name = "txtAbcense55"
        Me.txtAbcense55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.40000039339065552R))
        Me.txtAbcense55.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense55.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense55.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense55.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense55.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense55.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense55.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense55.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense55.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense55.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAbcense55.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense55.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense55.StyleName = ""
        Me.txtAbcense71.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.R2"))
        Me.txtAbcense71.CanGrow = False
    End Sub
End Class
End Namespace
