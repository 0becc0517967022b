Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace P112
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart3()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group66 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group69 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group73 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group74 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group75 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group77 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group68 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group72 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group81 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group83 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group84 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group85 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group87 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group89 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group91 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group92 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group93 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group82 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group86 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group88 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group76 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group90 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group95 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group96 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group97 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group99 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group101 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group103 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group104 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group105 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group107 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group109 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group111 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group112 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group113 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group115 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group117 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group119 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'Table2
        '
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995231628418R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox211)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox4)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox39)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox119)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox123)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox126)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox129)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox132)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox128)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox135)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox138)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox141)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox144)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox147)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox150)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox153)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox156)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox145)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox149)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox159)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox162)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox165)
        Me.Table2.Body.SetCellContent(0, 22, Me.TextBox168)
        Me.Table2.Body.SetCellContent(0, 23, Me.TextBox171)
        Me.Table2.Body.SetCellContent(0, 24, Me.TextBox174)
        Me.Table2.Body.SetCellContent(0, 25, Me.TextBox177)
        Me.Table2.Body.SetCellContent(0, 26, Me.TextBox180)
        Me.Table2.Body.SetCellContent(0, 27, Me.TextBox183)
        Me.Table2.Body.SetCellContent(0, 28, Me.TextBox154)
        Me.Table2.Body.SetCellContent(0, 29, Me.TextBox166)
        Me.Table2.Body.SetCellContent(0, 30, Me.TextBox178)
        Me.Table2.Body.SetCellContent(0, 31, Me.TextBox186)
        Me.Table2.Body.SetCellContent(0, 32, Me.TextBox182)
        Me.Table2.Body.SetCellContent(0, 33, Me.TextBox189)
        Me.Table2.Body.SetCellContent(0, 34, Me.TextBox192)
        Me.Table2.Body.SetCellContent(0, 35, Me.TextBox195)
        Me.Table2.Body.SetCellContent(0, 36, Me.TextBox198)
        Me.Table2.Body.SetCellContent(0, 37, Me.TextBox201)
        Me.Table2.Body.SetCellContent(0, 38, Me.TextBox204)
        Me.Table2.Body.SetCellContent(0, 39, Me.TextBox207)
        Me.Table2.Body.SetCellContent(0, 40, Me.TextBox210)
        Me.Table2.Body.SetCellContent(0, 41, Me.TextBox212)
        Me.Table2.Body.SetCellContent(0, 42, Me.TextBox213)
        Me.Table2.Body.SetCellContent(0, 43, Me.TextBox214)
        Me.Table2.Body.SetCellContent(0, 44, Me.TextBox215)
        Me.Table2.Body.SetCellContent(0, 45, Me.TextBox216)
        tableGroup7.Name = "tableGroup3"
        tableGroup7.ReportItem = Me.TextBox121
        tableGroup8.Name = "tableGroup4"
        tableGroup8.ReportItem = Me.TextBox120
        group55.Name = "group55"
        group55.ReportItem = Me.TextBox40
        group53.Name = "group53"
        group53.ReportItem = Me.TextBox122
        group58.Name = "group58"
        group58.ReportItem = Me.TextBox38
        group60.Name = "group60"
        group60.ReportItem = Me.TextBox124
        tableGroup9.ChildGroups.Add(group55)
        tableGroup9.ChildGroups.Add(group53)
        tableGroup9.ChildGroups.Add(group58)
        tableGroup9.ChildGroups.Add(group60)
        tableGroup9.Name = "tableGroup5"
        tableGroup9.ReportItem = Me.TextBox1
        group62.Name = "group62"
        group62.ReportItem = Me.TextBox133
        group57.Name = "group57"
        group57.ReportItem = Me.TextBox131
        group63.Name = "group63"
        group63.ReportItem = Me.TextBox127
        group65.Name = "group65"
        group65.ReportItem = Me.TextBox134
        group61.ChildGroups.Add(group62)
        group61.ChildGroups.Add(group57)
        group61.ChildGroups.Add(group63)
        group61.ChildGroups.Add(group65)
        group61.Name = "group61"
        group61.ReportItem = Me.TextBox125
        group67.Name = "group67"
        group67.ReportItem = Me.TextBox136
        group69.Name = "group69"
        group69.ReportItem = Me.TextBox137
        group71.Name = "group71"
        group71.ReportItem = Me.TextBox139
        group73.Name = "group73"
        group73.ReportItem = Me.TextBox140
        group66.ChildGroups.Add(group67)
        group66.ChildGroups.Add(group69)
        group66.ChildGroups.Add(group71)
        group66.ChildGroups.Add(group73)
        group66.Name = "group66"
        group66.ReportItem = Me.TextBox130
        group75.Name = "group75"
        group75.ReportItem = Me.TextBox152
        group77.Name = "group77"
        group77.ReportItem = Me.TextBox172
        group59.Name = "group59"
        group59.ReportItem = Me.TextBox146
        group68.Name = "group68"
        group68.ReportItem = Me.TextBox163
        group74.ChildGroups.Add(group75)
        group74.ChildGroups.Add(group77)
        group74.ChildGroups.Add(group59)
        group74.ChildGroups.Add(group68)
        group74.Name = "group74"
        group74.ReportItem = Me.TextBox142
        group72.Name = "group72"
        group72.ReportItem = Me.TextBox169
        group79.Name = "group79"
        group79.ReportItem = Me.TextBox155
        group81.Name = "group81"
        group81.ReportItem = Me.TextBox143
        group83.Name = "group83"
        group83.ReportItem = Me.TextBox148
        group70.ChildGroups.Add(group72)
        group70.ChildGroups.Add(group79)
        group70.ChildGroups.Add(group81)
        group70.ChildGroups.Add(group83)
        group70.Name = "group70"
        group70.ReportItem = Me.TextBox151
        group85.Name = "group85"
        group85.ReportItem = Me.TextBox158
        group87.Name = "group87"
        group87.ReportItem = Me.TextBox161
        group89.Name = "group89"
        group89.ReportItem = Me.TextBox164
        group91.Name = "group91"
        group91.ReportItem = Me.TextBox167
        group84.ChildGroups.Add(group85)
        group84.ChildGroups.Add(group87)
        group84.ChildGroups.Add(group89)
        group84.ChildGroups.Add(group91)
        group84.Name = "group84"
        group84.ReportItem = Me.TextBox157
        group93.Name = "group93"
        group93.ReportItem = Me.TextBox170
        group64.Name = "group64"
        group64.ReportItem = Me.TextBox173
        group78.Name = "group78"
        group78.ReportItem = Me.TextBox176
        group82.Name = "group82"
        group82.ReportItem = Me.TextBox179
        group92.ChildGroups.Add(group93)
        group92.ChildGroups.Add(group64)
        group92.ChildGroups.Add(group78)
        group92.ChildGroups.Add(group82)
        group92.Name = "group92"
        group92.ReportItem = Me.TextBox160
        group88.Name = "group88"
        group88.ReportItem = Me.TextBox193
        group76.Name = "group76"
        group76.ReportItem = Me.TextBox199
        group90.Name = "group90"
        group90.ReportItem = Me.TextBox205
        group95.Name = "group95"
        group95.ReportItem = Me.TextBox208
        group86.ChildGroups.Add(group88)
        group86.ChildGroups.Add(group76)
        group86.ChildGroups.Add(group90)
        group86.ChildGroups.Add(group95)
        group86.Name = "group86"
        group86.ReportItem = Me.TextBox175
        group97.Name = "group97"
        group97.ReportItem = Me.TextBox185
        group99.Name = "group99"
        group99.ReportItem = Me.TextBox181
        group101.Name = "group101"
        group101.ReportItem = Me.TextBox188
        group103.Name = "group103"
        group103.ReportItem = Me.TextBox191
        group96.ChildGroups.Add(group97)
        group96.ChildGroups.Add(group99)
        group96.ChildGroups.Add(group101)
        group96.ChildGroups.Add(group103)
        group96.Name = "group96"
        group96.ReportItem = Me.TextBox184
        group105.Name = "group105"
        group105.ReportItem = Me.TextBox194
        group107.Name = "group107"
        group107.ReportItem = Me.TextBox197
        group109.Name = "group109"
        group109.ReportItem = Me.TextBox200
        group111.Name = "group111"
        group111.ReportItem = Me.TextBox203
        group104.ChildGroups.Add(group105)
        group104.ChildGroups.Add(group107)
        group104.ChildGroups.Add(group109)
        group104.ChildGroups.Add(group111)
        group104.Name = "group104"
        group104.ReportItem = Me.TextBox187
        group113.Name = "group113"
        group113.ReportItem = Me.TextBox196
        group115.Name = "group115"
        group115.ReportItem = Me.TextBox202
        group117.Name = "group117"
        group117.ReportItem = Me.TextBox206
        group119.Name = "group119"
        group119.ReportItem = Me.TextBox209
        group112.ChildGroups.Add(group113)
        group112.ChildGroups.Add(group115)
        group112.ChildGroups.Add(group117)
        group112.ChildGroups.Add(group119)
        group112.Name = "group112"
        group112.ReportItem = Me.TextBox190
        Me.Table2.ColumnGroups.Add(tableGroup7)
        Me.Table2.ColumnGroups.Add(tableGroup8)
        Me.Table2.ColumnGroups.Add(tableGroup9)
        Me.Table2.ColumnGroups.Add(group61)
        Me.Table2.ColumnGroups.Add(group66)
        Me.Table2.ColumnGroups.Add(group74)
        Me.Table2.ColumnGroups.Add(group70)
        Me.Table2.ColumnGroups.Add(group84)
        Me.Table2.ColumnGroups.Add(group92)
        Me.Table2.ColumnGroups.Add(group86)
        Me.Table2.ColumnGroups.Add(group96)
        Me.Table2.ColumnGroups.Add(group104)
        Me.Table2.ColumnGroups.Add(group112)
        Me.Table2.ColumnHeadersPrintOnEveryPage = True
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox211, Me.TextBox4, Me.TextBox39, Me.TextBox119, Me.TextBox123, Me.TextBox126, Me.TextBox129, Me.TextBox132, Me.TextBox128, Me.TextBox135, Me.TextBox138, Me.TextBox141, Me.TextBox144, Me.TextBox147, Me.TextBox150, Me.TextBox153, Me.TextBox156, Me.TextBox145, Me.TextBox149, Me.TextBox159, Me.TextBox162, Me.TextBox165, Me.TextBox168, Me.TextBox171, Me.TextBox174, Me.TextBox177, Me.TextBox180, Me.TextBox183, Me.TextBox154, Me.TextBox166, Me.TextBox178, Me.TextBox186, Me.TextBox182, Me.TextBox189, Me.TextBox192, Me.TextBox195, Me.TextBox198, Me.TextBox201, Me.TextBox204, Me.TextBox207, Me.TextBox210, Me.TextBox212, Me.TextBox213, Me.TextBox214, Me.TextBox215, Me.TextBox216, Me.TextBox121, Me.TextBox120, Me.TextBox1, Me.TextBox40, Me.TextBox122, Me.TextBox38, Me.TextBox124, Me.TextBox125, Me.TextBox133, Me.TextBox131, Me.TextBox127, Me.TextBox134, Me.TextBox130, Me.TextBox136, Me.TextBox137, Me.TextBox139, Me.TextBox140, Me.TextBox142, Me.TextBox152, Me.TextBox172, Me.TextBox146, Me.TextBox163, Me.TextBox151, Me.TextBox169, Me.TextBox155, Me.TextBox143, Me.TextBox148, Me.TextBox157, Me.TextBox158, Me.TextBox161, Me.TextBox164, Me.TextBox167, Me.TextBox160, Me.TextBox170, Me.TextBox173, Me.TextBox176, Me.TextBox179, Me.TextBox175, Me.TextBox193, Me.TextBox199, Me.TextBox205, Me.TextBox208, Me.TextBox184, Me.TextBox185, Me.TextBox181, Me.TextBox188, Me.TextBox191, Me.TextBox187, Me.TextBox194, Me.TextBox197, Me.TextBox200, Me.TextBox203, Me.TextBox190, Me.TextBox196, Me.TextBox202, Me.TextBox206, Me.TextBox209})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table2.Name = "Table2"
        detailTableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup1.Name = "detailTableGroup1"
        Me.Table2.RowGroups.Add(detailTableGroup1)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.694093704223633R), Telerik.Reporting.Drawing.Unit.Cm(1.4999998807907104R))
        Me.Table2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
    End Sub
End Class
End Namespace
