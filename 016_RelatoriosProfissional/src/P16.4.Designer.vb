Partial Class P16
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Required method for telerik Reporting designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponentPart4()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062417984008789)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062417984008789)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062417984008789)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062422752380371)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0062417984008789)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.4092340469360352)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.3264479637145996)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox115)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox116)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox117)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox118)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox119)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox120)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox121)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox122)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox123)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox124)
        Me.Table2.Body.SetCellContent(0, 22, Me.TextBox125)
        Me.Table2.Body.SetCellContent(0, 25, Me.TextBox126)
        Me.Table2.Body.SetCellContent(0, 28, Me.TextBox127)
        Me.Table2.Body.SetCellContent(0, 31, Me.TextBox128)
        Me.Table2.Body.SetCellContent(0, 34, Me.TextBox129)
        Me.Table2.Body.SetCellContent(0, 37, Me.TextBox130)
        Me.Table2.Body.SetCellContent(0, 40, Me.TextBox131)
        Me.Table2.Body.SetCellContent(0, 43, Me.TextBox132)
        Me.Table2.Body.SetCellContent(0, 46, Me.TextBox133)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox134)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox135)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox136)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox137)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox138)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox139)
        Me.Table2.Body.SetCellContent(0, 23, Me.TextBox140)
        Me.Table2.Body.SetCellContent(0, 26, Me.TextBox141)
        Me.Table2.Body.SetCellContent(0, 29, Me.TextBox142)
        Me.Table2.Body.SetCellContent(0, 32, Me.TextBox143)
        Me.Table2.Body.SetCellContent(0, 35, Me.TextBox144)
        Me.Table2.Body.SetCellContent(0, 38, Me.TextBox145)
        Me.Table2.Body.SetCellContent(0, 41, Me.TextBox146)
        Me.Table2.Body.SetCellContent(0, 44, Me.TextBox147)
        Me.Table2.Body.SetCellContent(0, 47, Me.TextBox148)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox149)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox150)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox151)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox152)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox153)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox154)
        Me.Table2.Body.SetCellContent(0, 24, Me.TextBox155)
        Me.Table2.Body.SetCellContent(0, 27, Me.TextBox156)
        Me.Table2.Body.SetCellContent(0, 30, Me.TextBox157)
        Me.Table2.Body.SetCellContent(0, 33, Me.TextBox158)
        Me.Table2.Body.SetCellContent(0, 36, Me.TextBox159)
        Me.Table2.Body.SetCellContent(0, 39, Me.TextBox160)
        Me.Table2.Body.SetCellContent(0, 42, Me.TextBox161)
        Me.Table2.Body.SetCellContent(0, 45, Me.TextBox162)
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox164
        group1.Name = "group1"
        group1.ReportItem = Me.TextBox165
        group2.Name = "group2"
        group2.ReportItem = Me.TextBox166
        group4.Name = "group4"
        group4.ReportItem = Me.TextBox167
        tableGroup1.ChildGroups.Add(group1)
        tableGroup1.ChildGroups.Add(group2)
        tableGroup1.ChildGroups.Add(group4)
        tableGroup1.Name = "tableGroup1"
        tableGroup1.ReportItem = Me.txtDisc17
        group5.Name = "group5"
        group5.ReportItem = Me.TextBox169
        group7.Name = "group7"
        group7.ReportItem = Me.TextBox170
        group9.Name = "group9"
        group9.ReportItem = Me.TextBox171
        group3.ChildGroups.Add(group5)
        group3.ChildGroups.Add(group7)
        group3.ChildGroups.Add(group9)
        group3.Name = "group3"
        group3.ReportItem = Me.txtDisc18
        group8.Name = "group8"
        group8.ReportItem = Me.TextBox173
        group11.Name = "group11"
        group11.ReportItem = Me.TextBox174
        group13.Name = "group13"
        group13.ReportItem = Me.TextBox175
        group6.ChildGroups.Add(group8)
        group6.ChildGroups.Add(group11)
        group6.ChildGroups.Add(group13)
        group6.Name = "group6"
        group6.ReportItem = Me.txtDisc19
        group12.Name = "group12"
        group12.ReportItem = Me.TextBox177
        group15.Name = "group15"
        group15.ReportItem = Me.TextBox178
        group17.Name = "group17"
        group17.ReportItem = Me.TextBox179
        group10.ChildGroups.Add(group12)
        group10.ChildGroups.Add(group15)
        group10.ChildGroups.Add(group17)
        group10.Name = "group10"
        group10.ReportItem = Me.txtDisc20
        group16.Name = "group16"
        group16.ReportItem = Me.TextBox181
        group19.Name = "group19"
        group19.ReportItem = Me.TextBox182
        group21.Name = "group21"
        group21.ReportItem = Me.TextBox183
        group14.ChildGroups.Add(group16)
        group14.ChildGroups.Add(group19)
        group14.ChildGroups.Add(group21)
        group14.Name = "group14"
        group14.ReportItem = Me.txtDisc21
        group20.Name = "group20"
        group20.ReportItem = Me.TextBox185
        group23.Name = "group23"
        group23.ReportItem = Me.TextBox186
        group25.Name = "group25"
        group25.ReportItem = Me.TextBox187
        group18.ChildGroups.Add(group20)
        group18.ChildGroups.Add(group23)
        group18.ChildGroups.Add(group25)
        group18.Name = "group18"
        group18.ReportItem = Me.txtDisc22
        group24.Name = "group24"
        group24.ReportItem = Me.TextBox189
        group27.Name = "group27"
        group27.ReportItem = Me.TextBox190
        group29.Name = "group29"
        group29.ReportItem = Me.TextBox191
        group22.ChildGroups.Add(group24)
        group22.ChildGroups.Add(group27)
        group22.ChildGroups.Add(group29)
        group22.Name = "group22"
        group22.ReportItem = Me.txtDisc23
        group28.Name = "group28"
        group28.ReportItem = Me.TextBox193
        group31.Name = "group31"
        group31.ReportItem = Me.TextBox194
        group33.Name = "group33"
        group33.ReportItem = Me.TextBox195
        group26.ChildGroups.Add(group28)
        group26.ChildGroups.Add(group31)
        group26.ChildGroups.Add(group33)
        group26.Name = "group26"
        group26.ReportItem = Me.txtDisc24
        group32.Name = "group32"
        group32.ReportItem = Me.TextBox197
        group35.Name = "group35"
        group35.ReportItem = Me.TextBox198
        group37.Name = "group37"
        group37.ReportItem = Me.TextBox199
        group30.ChildGroups.Add(group32)
        group30.ChildGroups.Add(group35)
        group30.ChildGroups.Add(group37)
        group30.Name = "group30"
        group30.ReportItem = Me.txtDisc25
        group36.Name = "group36"
        group36.ReportItem = Me.TextBox201
        group39.Name = "group39"
        group39.ReportItem = Me.TextBox202
        group41.Name = "group41"
        group41.ReportItem = Me.TextBox203
        group34.ChildGroups.Add(group36)
        group34.ChildGroups.Add(group39)
        group34.ChildGroups.Add(group41)
        group34.Name = "group34"
        group34.ReportItem = Me.txtDisc26
        group43.Name = "group43"
        group43.ReportItem = Me.TextBox205
        group40.Name = "group40"
        group40.ReportItem = Me.TextBox206
        group45.Name = "group45"
        group45.ReportItem = Me.TextBox207
        group42.ChildGroups.Add(group43)
        group42.ChildGroups.Add(group40)
        group42.ChildGroups.Add(group45)
        group42.Name = "group42"
        group42.ReportItem = Me.txtDisc27
        group44.Name = "group44"
        group44.ReportItem = Me.TextBox209
        group47.Name = "group47"
        group47.ReportItem = Me.TextBox210
        group49.Name = "group49"
        group49.ReportItem = Me.TextBox211
        group38.ChildGroups.Add(group44)
        group38.ChildGroups.Add(group47)
        group38.ChildGroups.Add(group49)
        group38.Name = "group38"
        group38.ReportItem = Me.txtDisc28
        group48.Name = "group48"
        group48.ReportItem = Me.TextBox213
        group51.Name = "group51"
        group51.ReportItem = Me.TextBox214
        group53.Name = "group53"
        group53.ReportItem = Me.TextBox215
        group46.ChildGroups.Add(group48)
        group46.ChildGroups.Add(group51)
        group46.ChildGroups.Add(group53)
        group46.Name = "group46"
        group46.ReportItem = Me.txtDisc29
        group52.Name = "group52"
        group52.ReportItem = Me.TextBox217
        group55.Name = "group55"
        group55.ReportItem = Me.TextBox218
        group57.Name = "group57"
        group57.ReportItem = Me.TextBox219
        group50.ChildGroups.Add(group52)
        group50.ChildGroups.Add(group55)
        group50.ChildGroups.Add(group57)
        group50.Name = "group50"
        group50.ReportItem = Me.txtDisc30
        group56.Name = "group56"
        group56.ReportItem = Me.TextBox221
        group59.Name = "group59"
        group59.ReportItem = Me.TextBox222
        group61.Name = "group61"
        group61.ReportItem = Me.TextBox223
        group54.ChildGroups.Add(group56)
        group54.ChildGroups.Add(group59)
        group54.ChildGroups.Add(group61)
        group54.Name = "group54"
        group54.ReportItem = Me.txtDisc31
        group60.Name = "group60"
        group60.ReportItem = Me.TextBox225
        group63.Name = "group63"
        group63.ReportItem = Me.TextBox226
        group58.ChildGroups.Add(group60)
        group58.ChildGroups.Add(group63)
        group58.Name = "group58"
        group58.ReportItem = Me.total2
        Me.Table2.ColumnGroups.Add(tableGroup)
        Me.Table2.ColumnGroups.Add(tableGroup1)
        Me.Table2.ColumnGroups.Add(group3)
        Me.Table2.ColumnGroups.Add(group6)
        Me.Table2.ColumnGroups.Add(group10)
        Me.Table2.ColumnGroups.Add(group14)
        Me.Table2.ColumnGroups.Add(group18)
        Me.Table2.ColumnGroups.Add(group22)
        Me.Table2.ColumnGroups.Add(group26)
        Me.Table2.ColumnGroups.Add(group30)
        Me.Table2.ColumnGroups.Add(group34)
        Me.Table2.ColumnGroups.Add(group42)
        Me.Table2.ColumnGroups.Add(group38)
        Me.Table2.ColumnGroups.Add(group46)
        Me.Table2.ColumnGroups.Add(group50)
        Me.Table2.ColumnGroups.Add(group54)
        Me.Table2.ColumnGroups.Add(group58)
        Me.Table2.ColumnHeadersPrintOnEveryPage = True
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraSegundaTabela", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule1.Style.Visible = False
        Me.Table2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.Table2.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox115, Me.TextBox116, Me.TextBox117, Me.TextBox118, Me.TextBox119, Me.TextBox120, Me.TextBox121, Me.TextBox122, Me.TextBox123, Me.TextBox124, Me.TextBox125, Me.TextBox126, Me.TextBox127, Me.TextBox128, Me.TextBox129, Me.TextBox130, Me.TextBox131, Me.TextBox132, Me.TextBox133, Me.TextBox134, Me.TextBox135, Me.TextBox136, Me.TextBox137, Me.TextBox138, Me.TextBox139, Me.TextBox140, Me.TextBox141, Me.TextBox142, Me.TextBox143, Me.TextBox144, Me.TextBox145, Me.TextBox146, Me.TextBox147, Me.TextBox148, Me.TextBox149, Me.TextBox150, Me.TextBox151, Me.TextBox152, Me.TextBox153, Me.TextBox154, Me.TextBox155, Me.TextBox156, Me.TextBox157, Me.TextBox158, Me.TextBox159, Me.TextBox160, Me.TextBox161, Me.TextBox162, Me.TextBox164, Me.txtDisc17, Me.TextBox165, Me.TextBox166, Me.TextBox167, Me.txtDisc18, Me.TextBox169, Me.TextBox170, Me.TextBox171, Me.txtDisc19, Me.TextBox173, Me.TextBox174, Me.TextBox175, Me.txtDisc20, Me.TextBox177, Me.TextBox178, Me.TextBox179, Me.txtDisc21, Me.TextBox181, Me.TextBox182, Me.TextBox183, Me.txtDisc22, Me.TextBox185, Me.TextBox186, Me.TextBox187, Me.txtDisc23, Me.TextBox189, Me.TextBox190, Me.TextBox191, Me.txtDisc24, Me.TextBox193, Me.TextBox194, Me.TextBox195, Me.txtDisc25, Me.TextBox197, Me.TextBox198, Me.TextBox199, Me.txtDisc26, Me.TextBox201, Me.TextBox202, Me.TextBox203, Me.txtDisc27, Me.TextBox205, Me.TextBox206, Me.TextBox207, Me.txtDisc28, Me.TextBox209, Me.TextBox210, Me.TextBox211, Me.txtDisc29, Me.TextBox213, Me.TextBox214, Me.TextBox215, Me.txtDisc30, Me.TextBox217, Me.TextBox218, Me.TextBox219, Me.txtDisc31, Me.TextBox221, Me.TextBox222, Me.TextBox223, Me.total2, Me.TextBox225, Me.TextBox226})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table2.Name = "Table2"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table2.RowGroups.Add(detailTableGroup)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(276.99798583984375), Telerik.Reporting.Drawing.Unit.Cm(1.6000000238418579))
        Me.Table2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox115
        '
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6981415748596191), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284))
        Me.TextBox115.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox115.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox115.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox115.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox115.Value = "=Fields.Nome"
        '
        'TextBox116
        '
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50062429904937744), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284))
        Me.TextBox116.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox116.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox116.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox116.Style.Color = System.Drawing.Color.Green
        Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox116.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox116.Value = "=DblToString(TryDbl(Fields.C17))"
        '
        'TextBox117
        '
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50062429904937744), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284))
        Me.TextBox117.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox117.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox117.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox117.Value = "=DblToString(TryDbl(Fields.A17))"
        '
        'TextBox118
        '
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5006242394447327R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284))
        Me.TextBox118.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox118.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox118.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox118.Value = "=DblToString(TryDbl(Fields.M17))"
        '
        'TextBox119
        '
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5006242394447327R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284))
        Me.TextBox119.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox119.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.Color = System.Drawing.Color.Green
        Me.TextBox119.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox119.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox119.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox119.Value = "=DblToString(TryDbl(Fields.C18))"
        '
        'TextBox120
        '
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5006242394447327R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284))
        Me.TextBox120.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox120.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.Color = System.Drawing.Color.Green
        Me.TextBox120.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox120.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox120.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox120.Value = "=DblToString(TryDbl(Fields.C19))"
        '
        'TextBox121
        '
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5006242394447327R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284))
        Me.TextBox121.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox121.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox121.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox121.Style.Color = System.Drawing.Color.Green
        Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox121.Value = "=DblToString(TryDbl(Fields.C20))"
        '
        'TextBox122
        '
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5006242394447327R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284))
        Me.TextBox122.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox122.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox122.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox122.Style.Color = System.Drawing.Color.Green
        Me.TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox122.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox122.Value = "=DblToString(TryDbl(Fields.C21))"
        '
        'TextBox123
        '
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5006242394447327R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284))
        Me.TextBox123.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox123.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox123.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox123.Style.Color = System.Drawing.Color.Green
        Me.TextBox123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox123.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox123.Value = "=DblToString(TryDbl(Fields.C22))"
        '
        'TextBox124
        '
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5006242394447327R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284))
        Me.TextBox124.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox124.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox124.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox124.Style.Color = System.Drawing.Color.Green
        Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox124.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox124.Value = "=DblToString(TryDbl(Fields.C23))"
        '
        'TextBox125
        '
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5006242394447327R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284))
        Me.TextBox125.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.Color = System.Drawing.Color.Green
        Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox125.Value = "=DblToString(TryDbl(Fields.C24))"
        '
        'TextBox126
        '
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5006242394447327R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284))
        Me.TextBox126.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox126.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox126.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox126.Style.Color = System.Drawing.Color.Green
        Me.TextBox126.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox126.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox126.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox126.Value = "=DblToString(TryDbl(Fields.C25))"
        '
        'TextBox127
        '
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5006242394447327R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284))
        Me.TextBox127.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox127.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox127.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox127.Style.Color = System.Drawing.Color.Green
        Me.TextBox127.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox127.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox127.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox127.Value = "=DblToString(TryDbl(Fields.C26))"
        '
        'TextBox128
        '
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5006242394447327R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284))
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.Color = System.Drawing.Color.Green
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.Value = "=DblToString(TryDbl(Fields.C27))"
        '
        'TextBox129
        '
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5006242394447327R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284))
        Me.TextBox129.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox129.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox129.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox129.Style.Color = System.Drawing.Color.Green
        Me.TextBox129.Style.Font.Bold = True
        Me.TextBox129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox129.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox129.Value = "=DblToString(TryDbl(Fields.C28))"
        '
        'TextBox130
        '
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5006242394447327R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284))
        Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.Silver
    End Sub
End Class
