Namespace Relatorios.Alunos.AN06
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart7()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup66 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup68 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup69 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'Table2
        '
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999963641166687R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999963641166687R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999963641166687R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999963641166687R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999963641166687R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999963641166687R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.350000262260437R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.350000262260437R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.350000262260437R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.350000262260437R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.350000262260437R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.350000262260437R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.350000262260437R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.350000262260437R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.350000262260437R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.7496488094329834R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.9559016227722168R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox118)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox128)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox129)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox131)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox135)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox136)
        Me.Table2.Body.SetCellContent(0, 23, Me.TextBox147)
        Me.Table2.Body.SetCellContent(0, 27, Me.TextBox152)
        Me.Table2.Body.SetCellContent(0, 31, Me.TextBox155)
        Me.Table2.Body.SetCellContent(0, 35, Me.TextBox159)
        Me.Table2.Body.SetCellContent(0, 39, Me.TextBox163)
        Me.Table2.Body.SetCellContent(0, 40, Me.TextBox164)
        Me.Table2.Body.SetCellContent(0, 43, Me.TextBox167)
        Me.Table2.Body.SetCellContent(0, 47, Me.TextBox171)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox282)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox127)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox248)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox249)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox283)
        Me.Table2.Body.SetCellContent(0, 28, Me.TextBox144)
        Me.Table2.Body.SetCellContent(0, 36, Me.TextBox150)
        Me.Table2.Body.SetCellContent(0, 44, Me.TextBox160)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox292)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox137)
        Me.Table2.Body.SetCellContent(0, 29, Me.TextBox145)
        Me.Table2.Body.SetCellContent(0, 37, Me.TextBox153)
        Me.Table2.Body.SetCellContent(0, 45, Me.TextBox161)
        Me.Table2.Body.SetCellContent(0, 51, Me.TextBox298)
        Me.Table2.Body.SetCellContent(0, 52, Me.TextBox299)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox293)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox130)
        Me.Table2.Body.SetCellContent(0, 22, Me.TextBox138)
        Me.Table2.Body.SetCellContent(0, 30, Me.TextBox146)
        Me.Table2.Body.SetCellContent(0, 38, Me.TextBox154)
        Me.Table2.Body.SetCellContent(0, 46, Me.TextBox162)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox294)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox295)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox132)
        Me.Table2.Body.SetCellContent(0, 24, Me.TextBox140)
        Me.Table2.Body.SetCellContent(0, 32, Me.TextBox148)
        Me.Table2.Body.SetCellContent(0, 48, Me.TextBox156)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox296)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox133)
        Me.Table2.Body.SetCellContent(0, 25, Me.TextBox141)
        Me.Table2.Body.SetCellContent(0, 33, Me.TextBox149)
        Me.Table2.Body.SetCellContent(0, 41, Me.TextBox157)
        Me.Table2.Body.SetCellContent(0, 49, Me.TextBox165)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox297)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox134)
        Me.Table2.Body.SetCellContent(0, 26, Me.TextBox142)
        Me.Table2.Body.SetCellContent(0, 34, Me.TextBox151)
        Me.Table2.Body.SetCellContent(0, 42, Me.TextBox158)
        Me.Table2.Body.SetCellContent(0, 50, Me.TextBox166)
        TableGroup39.Name = "group8"
        TableGroup39.ReportItem = Me.TextBox177
        TableGroup1.ChildGroups.Add(TableGroup39)
        TableGroup1.Name = "tableGroup"
        TableGroup1.ReportItem = Me.TextBox178
        TableGroup41.Name = "group9"
        TableGroup41.ReportItem = Me.TextBox179
        TableGroup2.ChildGroups.Add(TableGroup41)
        TableGroup2.Name = "tableGroup1"
        TableGroup2.ReportItem = Me.TextBox180
        TableGroup43.Name = "group10"
        TableGroup43.ReportItem = Me.TextBox181
        TableGroup3.ChildGroups.Add(TableGroup43)
        TableGroup3.Name = "tableGroup2"
        TableGroup3.ReportItem = Me.TextBox182
        TableGroup45.Name = "group11"
        TableGroup45.ReportItem = Me.TextBox183
        TableGroup5.Name = "group5"
        TableGroup5.ReportItem = Me.TextBox184
        TableGroup48.Name = "group6"
        TableGroup48.ReportItem = Me.TextBox185
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.ChildGroups.Add(TableGroup48)
        TableGroup4.Name = "group12"
        TableGroup4.ReportItem = Me.TextBox186
        TableGroup7.Name = "group14"
        TableGroup7.ReportItem = Me.TextBox187
        TableGroup8.Name = "group15"
        TableGroup8.ReportItem = Me.TextBox188
        TableGroup9.Name = "group16"
        TableGroup9.ReportItem = Me.TextBox189
        TableGroup10.Name = "group17"
        TableGroup10.ReportItem = Me.TextBox190
        TableGroup11.Name = "group18"
        TableGroup11.ReportItem = Me.TextBox191
        TableGroup12.ChildGroups.Add(TableGroup45)
        TableGroup12.ChildGroups.Add(TableGroup4)
        TableGroup12.ChildGroups.Add(TableGroup7)
        TableGroup12.ChildGroups.Add(TableGroup8)
        TableGroup12.ChildGroups.Add(TableGroup9)
        TableGroup12.ChildGroups.Add(TableGroup10)
        TableGroup12.ChildGroups.Add(TableGroup11)
        TableGroup12.Name = "group"
        TableGroup12.ReportItem = Me.TextBox365
        TableGroup49.Name = "group2"
        TableGroup49.ReportItem = Me.TextBox193
        TableGroup14.Name = "group68"
        TableGroup14.ReportItem = Me.TextBox194
        TableGroup15.Name = "group69"
        TableGroup15.ReportItem = Me.TextBox195
        TableGroup13.ChildGroups.Add(TableGroup14)
        TableGroup13.ChildGroups.Add(TableGroup15)
        TableGroup13.Name = "group4"
        TableGroup13.ReportItem = Me.TextBox196
        TableGroup16.Name = "group20"
        TableGroup16.ReportItem = Me.TextBox197
        TableGroup17.Name = "group22"
        TableGroup17.ReportItem = Me.TextBox198
        TableGroup18.Name = "group24"
        TableGroup18.ReportItem = Me.TextBox199
        TableGroup19.Name = "group26"
        TableGroup19.ReportItem = Me.TextBox200
        TableGroup20.Name = "group28"
        TableGroup20.ReportItem = Me.TextBox201
        TableGroup21.ChildGroups.Add(TableGroup49)
        TableGroup21.ChildGroups.Add(TableGroup13)
        TableGroup21.ChildGroups.Add(TableGroup16)
        TableGroup21.ChildGroups.Add(TableGroup17)
        TableGroup21.ChildGroups.Add(TableGroup18)
        TableGroup21.ChildGroups.Add(TableGroup19)
        TableGroup21.ChildGroups.Add(TableGroup20)
        TableGroup21.Name = "group1"
        TableGroup21.ReportItem = Me.TextBox202
        TableGroup22.Name = "group30"
        TableGroup22.ReportItem = Me.TextBox203
        TableGroup24.Name = "group70"
        TableGroup24.ReportItem = Me.TextBox204
        TableGroup25.Name = "group71"
        TableGroup25.ReportItem = Me.TextBox205
        TableGroup23.ChildGroups.Add(TableGroup24)
        TableGroup23.ChildGroups.Add(TableGroup25)
        TableGroup23.Name = "group32"
        TableGroup23.ReportItem = Me.TextBox206
        TableGroup26.Name = "group21"
        TableGroup26.ReportItem = Me.TextBox207
        TableGroup27.Name = "group25"
        TableGroup27.ReportItem = Me.TextBox208
        TableGroup28.Name = "group33"
        TableGroup28.ReportItem = Me.TextBox209
        TableGroup29.Name = "group35"
        TableGroup29.ReportItem = Me.TextBox210
        TableGroup30.Name = "group39"
        TableGroup30.ReportItem = Me.TextBox211
        TableGroup31.ChildGroups.Add(TableGroup22)
        TableGroup31.ChildGroups.Add(TableGroup23)
        TableGroup31.ChildGroups.Add(TableGroup26)
        TableGroup31.ChildGroups.Add(TableGroup27)
        TableGroup31.ChildGroups.Add(TableGroup28)
        TableGroup31.ChildGroups.Add(TableGroup29)
        TableGroup31.ChildGroups.Add(TableGroup30)
        TableGroup31.Name = "group29"
        TableGroup31.ReportItem = Me.TextBox192
        TableGroup32.Name = "group41"
        TableGroup32.ReportItem = Me.TextBox213
        TableGroup34.Name = "group66"
        TableGroup34.ReportItem = Me.TextBox214
        TableGroup35.Name = "group67"
        TableGroup35.ReportItem = Me.TextBox215
        TableGroup33.ChildGroups.Add(TableGroup34)
        TableGroup33.ChildGroups.Add(TableGroup35)
        TableGroup33.Name = "group37"
        TableGroup33.ReportItem = Me.TextBox216
        TableGroup36.Name = "group27"
        TableGroup36.ReportItem = Me.TextBox217
        TableGroup37.Name = "group34"
        TableGroup37.ReportItem = Me.TextBox218
        TableGroup38.Name = "group42"
        TableGroup38.ReportItem = Me.TextBox219
        TableGroup40.Name = "group44"
        TableGroup40.ReportItem = Me.TextBox220
        TableGroup42.Name = "group46"
        TableGroup42.ReportItem = Me.TextBox221
        TableGroup44.ChildGroups.Add(TableGroup32)
        TableGroup44.ChildGroups.Add(TableGroup33)
        TableGroup44.ChildGroups.Add(TableGroup36)
        TableGroup44.ChildGroups.Add(TableGroup37)
        TableGroup44.ChildGroups.Add(TableGroup38)
        TableGroup44.ChildGroups.Add(TableGroup40)
        TableGroup44.ChildGroups.Add(TableGroup42)
        TableGroup44.Name = "group40"
        TableGroup44.ReportItem = Me.TextBox222
        TableGroup46.Name = "group23"
        TableGroup46.ReportItem = Me.TextBox223
        TableGroup50.Name = "group63"
        TableGroup50.ReportItem = Me.TextBox224
        TableGroup51.Name = "group65"
        TableGroup51.ReportItem = Me.TextBox225
        TableGroup47.ChildGroups.Add(TableGroup50)
        TableGroup47.ChildGroups.Add(TableGroup51)
        TableGroup47.Name = "group36"
        TableGroup47.ReportItem = Me.TextBox226
        TableGroup52.Name = "group47"
        TableGroup52.ReportItem = Me.TextBox227
        TableGroup53.Name = "group49"
        TableGroup53.ReportItem = Me.TextBox228
        TableGroup54.Name = "group51"
        TableGroup54.ReportItem = Me.TextBox229
        TableGroup55.Name = "group53"
        TableGroup55.ReportItem = Me.TextBox230
        TableGroup56.Name = "group55"
        TableGroup56.ReportItem = Me.TextBox231
        TableGroup6.ChildGroups.Add(TableGroup46)
        TableGroup6.ChildGroups.Add(TableGroup47)
        TableGroup6.ChildGroups.Add(TableGroup52)
        TableGroup6.ChildGroups.Add(TableGroup53)
        TableGroup6.ChildGroups.Add(TableGroup54)
        TableGroup6.ChildGroups.Add(TableGroup55)
        TableGroup6.ChildGroups.Add(TableGroup56)
        TableGroup6.Name = "group3"
        TableGroup6.ReportItem = Me.TextBox212
        TableGroup57.Name = "group38"
        TableGroup57.ReportItem = Me.TextBox233
        TableGroup58.Name = "group59"
        TableGroup58.ReportItem = Me.TextBox234
        TableGroup59.Name = "group61"
        TableGroup59.ReportItem = Me.TextBox235
        TableGroup60.ChildGroups.Add(TableGroup58)
        TableGroup60.ChildGroups.Add(TableGroup59)
        TableGroup60.Name = "group48"
        TableGroup60.ReportItem = Me.TextBox236
        TableGroup61.Name = "group56"
        TableGroup61.ReportItem = Me.TextBox237
        TableGroup62.Name = "group58"
        TableGroup62.ReportItem = Me.TextBox238
        TableGroup63.Name = "group60"
        TableGroup63.ReportItem = Me.TextBox239
        TableGroup64.Name = "group62"
        TableGroup64.ReportItem = Me.TextBox240
        TableGroup65.Name = "group64"
        TableGroup65.ReportItem = Me.TextBox241
        TableGroup66.ChildGroups.Add(TableGroup57)
        TableGroup66.ChildGroups.Add(TableGroup60)
        TableGroup66.ChildGroups.Add(TableGroup61)
        TableGroup66.ChildGroups.Add(TableGroup62)
        TableGroup66.ChildGroups.Add(TableGroup63)
        TableGroup66.ChildGroups.Add(TableGroup64)
        TableGroup66.ChildGroups.Add(TableGroup65)
        TableGroup66.Name = "group31"
        TableGroup66.ReportItem = Me.TextBox232
        TableGroup68.Name = "group50"
        TableGroup68.ReportItem = Me.TextBox243
        TableGroup67.ChildGroups.Add(TableGroup68)
        TableGroup67.Name = "group45"
        TableGroup67.ReportItem = Me.TextBox244
        TableGroup70.Name = "group57"
        TableGroup70.ReportItem = Me.TextBox245
        TableGroup69.ChildGroups.Add(TableGroup70)
        TableGroup69.Name = "group54"
        TableGroup69.ReportItem = Me.TextBox246
        Me.Table2.ColumnGroups.Add(TableGroup1)
        Me.Table2.ColumnGroups.Add(TableGroup2)
        Me.Table2.ColumnGroups.Add(TableGroup3)
        Me.Table2.ColumnGroups.Add(TableGroup12)
        Me.Table2.ColumnGroups.Add(TableGroup21)
        Me.Table2.ColumnGroups.Add(TableGroup31)
        Me.Table2.ColumnGroups.Add(TableGroup44)
        Me.Table2.ColumnGroups.Add(TableGroup6)
        Me.Table2.ColumnGroups.Add(TableGroup66)
        Me.Table2.ColumnGroups.Add(TableGroup67)
        Me.Table2.ColumnGroups.Add(TableGroup69)
        Me.Table2.ColumnHeadersPrintOnEveryPage = True
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox118, Me.TextBox128, Me.TextBox129, Me.TextBox131, Me.TextBox135, Me.TextBox136, Me.TextBox147, Me.TextBox152, Me.TextBox155, Me.TextBox159, Me.TextBox163, Me.TextBox164, Me.TextBox167, Me.TextBox171, Me.TextBox282, Me.TextBox127, Me.TextBox248, Me.TextBox249, Me.TextBox283, Me.TextBox144, Me.TextBox150, Me.TextBox160, Me.TextBox292, Me.TextBox137, Me.TextBox145, Me.TextBox153, Me.TextBox161, Me.TextBox298, Me.TextBox299, Me.TextBox293, Me.TextBox130, Me.TextBox138, Me.TextBox146, Me.TextBox154, Me.TextBox162, Me.TextBox294, Me.TextBox295, Me.TextBox132, Me.TextBox140, Me.TextBox148, Me.TextBox156, Me.TextBox296, Me.TextBox133, Me.TextBox141, Me.TextBox149, Me.TextBox157, Me.TextBox165, Me.TextBox297, Me.TextBox134, Me.TextBox142, Me.TextBox151, Me.TextBox158, Me.TextBox166, Me.TextBox178, Me.TextBox177, Me.TextBox180, Me.TextBox179, Me.TextBox182, Me.TextBox181, Me.TextBox365, Me.TextBox183, Me.TextBox186, Me.TextBox184, Me.TextBox185, Me.TextBox187, Me.TextBox188, Me.TextBox189, Me.TextBox190, Me.TextBox191, Me.TextBox202, Me.TextBox193, Me.TextBox196, Me.TextBox194, Me.TextBox195, Me.TextBox197, Me.TextBox198, Me.TextBox199, Me.TextBox200, Me.TextBox201, Me.TextBox192, Me.TextBox203, Me.TextBox206, Me.TextBox204, Me.TextBox205, Me.TextBox207, Me.TextBox208, Me.TextBox209, Me.TextBox210, Me.TextBox211, Me.TextBox222, Me.TextBox213, Me.TextBox216, Me.TextBox214, Me.TextBox215, Me.TextBox217, Me.TextBox218, Me.TextBox219, Me.TextBox220, Me.TextBox221, Me.TextBox212, Me.TextBox223, Me.TextBox226, Me.TextBox224, Me.TextBox225, Me.TextBox227, Me.TextBox228, Me.TextBox229, Me.TextBox230, Me.TextBox231, Me.TextBox232, Me.TextBox233, Me.TextBox236, Me.TextBox234, Me.TextBox235, Me.TextBox237, Me.TextBox238, Me.TextBox239, Me.TextBox240, Me.TextBox241, Me.TextBox244, Me.TextBox243, Me.TextBox246, Me.TextBox245})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table2.Name = "Table2"
        TableGroup71.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup71.Name = "detailTableGroup"
        Me.Table2.RowGroups.Add(TableGroup71)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.68375015258789R), Telerik.Reporting.Drawing.Unit.Cm(1.9953125715255737R))
    End Sub
End Class
End Namespace
