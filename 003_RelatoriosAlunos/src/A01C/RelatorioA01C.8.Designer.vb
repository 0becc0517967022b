Namespace Relatorios.Alunos.A01C
Partial Class RelatorioA01C
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart10()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group153 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group156 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group159 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group155 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group162 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group165 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group161 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group168 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group171 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group167 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group174 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group177 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group173 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group160 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group180 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group183 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group179 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group186 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group189 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group185 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group192 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group195 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group191 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group178 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group198 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group201 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group197 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group204 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group207 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group203 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group210 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group213 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group209 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group196 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group216 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group219 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group215 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group222 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group225 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group221 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group228 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group231 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group227 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group214 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group232 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        'Table2
        '
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000004649162292R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000004649162292R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000013589859009R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000013589859009R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000013589859009R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000013589859009R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5034638643264771R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.40569445490837097R)))
        Me.Table2.Body.SetCellContent(0, 50, Me.TextBox259)
        Me.Table2.Body.SetCellContent(0, 49, Me.TextBox261)
        Me.Table2.Body.SetCellContent(0, 48, Me.TextBox262)
        Me.Table2.Body.SetCellContent(0, 47, Me.TextBox263)
        Me.Table2.Body.SetCellContent(0, 46, Me.TextBox265)
        Me.Table2.Body.SetCellContent(0, 45, Me.TextBox266)
        Me.Table2.Body.SetCellContent(0, 44, Me.TextBox267)
        Me.Table2.Body.SetCellContent(0, 43, Me.TextBox269)
        Me.Table2.Body.SetCellContent(0, 42, Me.TextBox270)
        Me.Table2.Body.SetCellContent(0, 41, Me.TextBox271)
        Me.Table2.Body.SetCellContent(0, 40, Me.TextBox273)
        Me.Table2.Body.SetCellContent(0, 39, Me.TextBox274)
        Me.Table2.Body.SetCellContent(0, 38, Me.TextBox275)
        Me.Table2.Body.SetCellContent(0, 37, Me.TextBox277)
        Me.Table2.Body.SetCellContent(0, 36, Me.TextBox278)
        Me.Table2.Body.SetCellContent(0, 35, Me.TextBox279)
        Me.Table2.Body.SetCellContent(0, 34, Me.TextBox276)
        Me.Table2.Body.SetCellContent(0, 33, Me.TextBox272)
        Me.Table2.Body.SetCellContent(0, 32, Me.TextBox268)
        Me.Table2.Body.SetCellContent(0, 31, Me.TextBox264)
        Me.Table2.Body.SetCellContent(0, 30, Me.TextBox260)
        Me.Table2.Body.SetCellContent(0, 29, Me.TextBox256)
        Me.Table2.Body.SetCellContent(0, 28, Me.TextBox252)
        Me.Table2.Body.SetCellContent(0, 27, Me.TextBox248)
        Me.Table2.Body.SetCellContent(0, 26, Me.TextBox244)
        Me.Table2.Body.SetCellContent(0, 25, Me.TextBox240)
        Me.Table2.Body.SetCellContent(0, 24, Me.TextBox236)
        Me.Table2.Body.SetCellContent(0, 23, Me.TextBox232)
        Me.Table2.Body.SetCellContent(0, 22, Me.TextBox228)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox224)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox220)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox216)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox212)
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox208)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox145)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox148)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox150)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox155)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox160)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox164)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox168)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox172)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox176)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox180)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox184)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox188)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox161)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox170)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox192)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox196)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox200)
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox151
        tableGroup1.Name = "tableGroup1"
        tableGroup1.ReportItem = Me.TextBox8
        group6.Name = "group6"
        group6.ReportItem = Me.TextBox154
        group4.Name = "group4"
        group4.ReportItem = Me.TextBox163
        group3.ChildGroups.Add(group6)
        group3.ChildGroups.Add(group4)
        group3.Name = "group3"
        group3.ReportItem = Me.TextBox247
        group8.Name = "group8"
        group8.ReportItem = Me.TextBox156
        group11.Name = "group11"
        group11.ReportItem = Me.TextBox171
        group7.ChildGroups.Add(group8)
        group7.ChildGroups.Add(group11)
        group7.Name = "group7"
        group7.ReportItem = Me.TextBox166
        group14.Name = "group14"
        group14.ReportItem = Me.TextBox159
        group17.Name = "group17"
        group17.ReportItem = Me.TextBox179
        group13.ChildGroups.Add(group14)
        group13.ChildGroups.Add(group17)
        group13.Name = "group13"
        group13.ReportItem = Me.TextBox152
        tableGroup2.ChildGroups.Add(group3)
        tableGroup2.ChildGroups.Add(group7)
        tableGroup2.ChildGroups.Add(group13)
        tableGroup2.Name = "tableGroup2"
        tableGroup2.ReportItem = Me.TextBox257
        group20.Name = "group20"
        group20.ReportItem = Me.TextBox167
        group23.Name = "group23"
        group23.ReportItem = Me.TextBox187
        group19.ChildGroups.Add(group20)
        group19.ChildGroups.Add(group23)
        group19.Name = "group19"
        group19.ReportItem = Me.TextBox153
        group26.Name = "group26"
        group26.ReportItem = Me.TextBox175
        group29.Name = "group29"
        group29.ReportItem = Me.TextBox169
        group25.ChildGroups.Add(group26)
        group25.ChildGroups.Add(group29)
        group25.Name = "group25"
        group25.ReportItem = Me.TextBox158
        group5.Name = "group5"
        group5.ReportItem = Me.TextBox183
        group12.Name = "group12"
        group12.ReportItem = Me.TextBox195
        group2.ChildGroups.Add(group5)
        group2.ChildGroups.Add(group12)
        group2.Name = "group2"
        group2.ReportItem = Me.TextBox206
        group18.ChildGroups.Add(group19)
        group18.ChildGroups.Add(group25)
        group18.ChildGroups.Add(group2)
        group18.Name = "group18"
        group18.ReportItem = Me.TextBox149
        group30.Name = "group30"
        group30.ReportItem = Me.TextBox157
        group33.Name = "group33"
        group33.ReportItem = Me.TextBox203
        group16.ChildGroups.Add(group30)
        group16.ChildGroups.Add(group33)
        group16.Name = "group16"
        group16.ReportItem = Me.TextBox174
        group36.Name = "group36"
        group36.ReportItem = Me.TextBox191
        group39.Name = "group39"
        group39.ReportItem = Me.TextBox211
        group35.ChildGroups.Add(group36)
        group35.ChildGroups.Add(group39)
        group35.Name = "group35"
        group35.ReportItem = Me.TextBox182
        group42.Name = "group42"
        group42.ReportItem = Me.TextBox199
        group45.Name = "group45"
        group45.ReportItem = Me.TextBox219
        group41.ChildGroups.Add(group42)
        group41.ChildGroups.Add(group45)
        group41.Name = "group41"
        group41.ReportItem = Me.TextBox230
        group15.ChildGroups.Add(group16)
        group15.ChildGroups.Add(group35)
        group15.ChildGroups.Add(group41)
        group15.Name = "group15"
        group15.ReportItem = Me.TextBox173
        group49.Name = "group49"
        group49.ReportItem = Me.TextBox207
        group52.Name = "group52"
        group52.ReportItem = Me.TextBox227
        group47.ChildGroups.Add(group49)
        group47.ChildGroups.Add(group52)
        group47.Name = "group47"
        group47.ReportItem = Me.TextBox190
        group55.Name = "group55"
        group55.ReportItem = Me.TextBox215
        group153.Name = "group153"
        group153.ReportItem = Me.TextBox229
        group54.ChildGroups.Add(group55)
        group54.ChildGroups.Add(group153)
        group54.Name = "group54"
        group54.ReportItem = Me.TextBox198
        group156.Name = "group156"
        group156.ReportItem = Me.TextBox223
        group159.Name = "group159"
        group159.ReportItem = Me.TextBox226
        group155.ChildGroups.Add(group156)
        group155.ChildGroups.Add(group159)
        group155.Name = "group155"
        group155.ReportItem = Me.TextBox254
        group46.ChildGroups.Add(group47)
        group46.ChildGroups.Add(group54)
        group46.ChildGroups.Add(group155)
        group46.Name = "group46"
        group46.ReportItem = Me.TextBox189
        group162.Name = "group162"
        group162.ReportItem = Me.TextBox231
        group165.Name = "group165"
        group165.ReportItem = Me.TextBox225
        group161.ChildGroups.Add(group162)
        group161.ChildGroups.Add(group165)
        group161.Name = "group161"
        group161.ReportItem = Me.TextBox214
        group168.Name = "group168"
        group168.ReportItem = Me.TextBox233
        group171.Name = "group171"
        group171.ReportItem = Me.TextBox221
        group167.ChildGroups.Add(group168)
        group167.ChildGroups.Add(group171)
        group167.Name = "group167"
        group167.ReportItem = Me.TextBox222
        group174.Name = "group174"
        group174.ReportItem = Me.TextBox234
        group177.Name = "group177"
        group177.ReportItem = Me.TextBox218
        group173.ChildGroups.Add(group174)
        group173.ChildGroups.Add(group177)
        group173.Name = "group173"
        group173.ReportItem = Me.TextBox253
        group160.ChildGroups.Add(group161)
        group160.ChildGroups.Add(group167)
        group160.ChildGroups.Add(group173)
        group160.Name = "group160"
        group160.ReportItem = Me.TextBox213
        group180.Name = "group180"
        group180.ReportItem = Me.TextBox235
        group183.Name = "group183"
        group183.ReportItem = Me.TextBox217
        group179.ChildGroups.Add(group180)
        group179.ChildGroups.Add(group183)
        group179.Name = "group179"
        group179.ReportItem = Me.TextBox238
        group186.Name = "group186"
        group186.ReportItem = Me.TextBox239
        group189.Name = "group189"
        group189.ReportItem = Me.TextBox210
        group185.ChildGroups.Add(group186)
        group185.ChildGroups.Add(group189)
        group185.Name = "group185"
        group185.ReportItem = Me.TextBox246
        group192.Name = "group192"
        group192.ReportItem = Me.TextBox241
        group195.Name = "group195"
        group195.ReportItem = Me.TextBox209
        group191.ChildGroups.Add(group192)
        group191.ChildGroups.Add(group195)
        group191.Name = "group191"
        group191.ReportItem = Me.TextBox251
        group178.ChildGroups.Add(group179)
        group178.ChildGroups.Add(group185)
        group178.ChildGroups.Add(group191)
        group178.Name = "group178"
        group178.ReportItem = Me.TextBox237
        group198.Name = "group198"
        group198.ReportItem = Me.TextBox242
        group201.Name = "group201"
        group201.ReportItem = Me.TextBox205
        group197.ChildGroups.Add(group198)
        group197.ChildGroups.Add(group201)
        group197.Name = "group197"
        group197.ReportItem = Me.TextBox249
        group204.Name = "group204"
        group204.ReportItem = Me.TextBox243
        group207.Name = "group207"
        group207.ReportItem = Me.TextBox202
        group203.ChildGroups.Add(group204)
        group203.ChildGroups.Add(group207)
        group203.Name = "group203"
        group203.ReportItem = Me.TextBox255
        group210.Name = "group210"
        group210.ReportItem = Me.TextBox245
        group213.Name = "group213"
        group213.ReportItem = Me.TextBox201
        group209.ChildGroups.Add(group210)
        group209.ChildGroups.Add(group213)
        group209.Name = "group209"
        group209.ReportItem = Me.TextBox250
        group196.ChildGroups.Add(group197)
        group196.ChildGroups.Add(group203)
        group196.ChildGroups.Add(group209)
        group196.Name = "group196"
        group196.ReportItem = Me.TextBox258
        group216.Name = "group216"
        group216.ReportItem = Me.TextBox181
        group219.Name = "group219"
        group219.ReportItem = Me.TextBox197
        group215.ChildGroups.Add(group216)
        group215.ChildGroups.Add(group219)
        group215.Name = "group215"
        group215.ReportItem = Me.TextBox178
        group222.Name = "group222"
        group222.ReportItem = Me.TextBox185
        group225.Name = "group225"
        group225.ReportItem = Me.TextBox194
        group221.ChildGroups.Add(group222)
        group221.ChildGroups.Add(group225)
        group221.Name = "group221"
        group221.ReportItem = Me.TextBox177
        group228.Name = "group228"
        group228.ReportItem = Me.TextBox186
        group231.Name = "group231"
        group231.ReportItem = Me.TextBox193
        group227.ChildGroups.Add(group228)
        group227.ChildGroups.Add(group231)
        group227.Name = "group227"
        group227.ReportItem = Me.TextBox165
        group214.ChildGroups.Add(group215)
        group214.ChildGroups.Add(group221)
        group214.ChildGroups.Add(group227)
        group214.Name = "group214"
        group214.ReportItem = Me.TextBox162
        group232.Name = "group232"
        group232.ReportItem = Me.TextBox147
        Me.Table2.ColumnGroups.Add(tableGroup)
        Me.Table2.ColumnGroups.Add(tableGroup1)
        Me.Table2.ColumnGroups.Add(tableGroup2)
        Me.Table2.ColumnGroups.Add(group18)
        Me.Table2.ColumnGroups.Add(group15)
        Me.Table2.ColumnGroups.Add(group46)
        Me.Table2.ColumnGroups.Add(group160)
        Me.Table2.ColumnGroups.Add(group178)
        Me.Table2.ColumnGroups.Add(group196)
        Me.Table2.ColumnGroups.Add(group214)
        Me.Table2.ColumnGroups.Add(group232)
        Me.Table2.ColumnHeadersPrintOnEveryPage = True
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox259, Me.TextBox261, Me.TextBox262, Me.TextBox263, Me.TextBox265, Me.TextBox266, Me.TextBox267, Me.TextBox269, Me.TextBox270, Me.TextBox271, Me.TextBox273, Me.TextBox274, Me.TextBox275, Me.TextBox277, Me.TextBox278, Me.TextBox279, Me.TextBox276, Me.TextBox272, Me.TextBox268, Me.TextBox264, Me.TextBox260, Me.TextBox256, Me.TextBox252, Me.TextBox248, Me.TextBox244, Me.TextBox240, Me.TextBox236, Me.TextBox232, Me.TextBox228, Me.TextBox224, Me.TextBox220, Me.TextBox216, Me.TextBox212, Me.TextBox208, Me.TextBox145, Me.TextBox148, Me.TextBox150, Me.TextBox155, Me.TextBox160, Me.TextBox164, Me.TextBox168, Me.TextBox172, Me.TextBox176, Me.TextBox180, Me.TextBox184, Me.TextBox188, Me.TextBox161, Me.TextBox170, Me.TextBox192, Me.TextBox196, Me.TextBox200, Me.TextBox151, Me.TextBox8, Me.TextBox257, Me.TextBox247, Me.TextBox154, Me.TextBox163, Me.TextBox166, Me.TextBox156, Me.TextBox171, Me.TextBox152, Me.TextBox159, Me.TextBox179, Me.TextBox149, Me.TextBox153, Me.TextBox167, Me.TextBox187, Me.TextBox158, Me.TextBox175, Me.TextBox169, Me.TextBox206, Me.TextBox183, Me.TextBox195, Me.TextBox173, Me.TextBox174, Me.TextBox157, Me.TextBox203, Me.TextBox182, Me.TextBox191, Me.TextBox211, Me.TextBox230, Me.TextBox199, Me.TextBox219, Me.TextBox189, Me.TextBox190, Me.TextBox207, Me.TextBox227, Me.TextBox198, Me.TextBox215, Me.TextBox229, Me.TextBox254, Me.TextBox223, Me.TextBox226, Me.TextBox213, Me.TextBox214, Me.TextBox231, Me.TextBox225, Me.TextBox222, Me.TextBox233, Me.TextBox221, Me.TextBox253, Me.TextBox234, Me.TextBox218, Me.TextBox237, Me.TextBox238, Me.TextBox235, Me.TextBox217, Me.TextBox246, Me.TextBox239, Me.TextBox210, Me.TextBox251, Me.TextBox241, Me.TextBox209, Me.TextBox258, Me.TextBox249, Me.TextBox242, Me.TextBox205, Me.TextBox255, Me.TextBox243, Me.TextBox202, Me.TextBox250, Me.TextBox245, Me.TextBox201, Me.TextBox162, Me.TextBox178, Me.TextBox181, Me.TextBox197, Me.TextBox177, Me.TextBox185, Me.TextBox194, Me.TextBox165, Me.TextBox186, Me.TextBox193, Me.TextBox147})
        Me.Table2.KeepTogether = False
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.625982441552878E-08R))
        Me.Table2.Name = "Table2"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table2.RowGroups.Add(detailTableGroup)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.681303024291992R), Telerik.Reporting.Drawing.Unit.Cm(1.9056944847106934R))
        Me.Table2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double

    End Sub
End Class
End Namespace
