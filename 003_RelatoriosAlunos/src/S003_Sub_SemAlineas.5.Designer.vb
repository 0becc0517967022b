Namespace Relatorios.Alunos
Partial Class S003_Sub_SemAlineas
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart4()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group77 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group82 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group85 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group98 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group101 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.TableS003.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R)))
        Me.TableS003.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R)))
        Me.TableS003.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000001430511475R)))
        Me.TableS003.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000001430511475R)))
        Me.TableS003.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000001430511475R)))
        Me.TableS003.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R)))
        Me.TableS003.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R)))
        Me.TableS003.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R)))
        Me.TableS003.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R)))
        Me.TableS003.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R)))
        Me.TableS003.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R)))
        Me.TableS003.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000001430511475R)))
        Me.TableS003.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000001430511475R)))
        Me.TableS003.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R)))
        Me.TableS003.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5999996662139893R)))
        Me.TableS003.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9500011205673218R)))
        Me.TableS003.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R)))
        Me.TableS003.Body.SetCellContent(0, 0, Me.TextBox138)
        Me.TableS003.Body.SetCellContent(0, 1, Me.TextBox140)
        Me.TableS003.Body.SetCellContent(0, 2, Me.TextBox126)
        Me.TableS003.Body.SetCellContent(0, 3, Me.TextBox125)
        Me.TableS003.Body.SetCellContent(0, 4, Me.TextBox124)
        Me.TableS003.Body.SetCellContent(0, 5, Me.TextBox113)
        Me.TableS003.Body.SetCellContent(0, 6, Me.TextBox114)
        Me.TableS003.Body.SetCellContent(0, 7, Me.TextBox115)
        Me.TableS003.Body.SetCellContent(0, 8, Me.TextBox163)
        Me.TableS003.Body.SetCellContent(0, 9, Me.TextBox153)
        Me.TableS003.Body.SetCellContent(0, 10, Me.TextBox158)
        Me.TableS003.Body.SetCellContent(0, 11, Me.TextBox166)
        Me.TableS003.Body.SetCellContent(0, 12, Me.TextBox169)
        Me.TableS003.Body.SetCellContent(0, 13, Me.TextBox173)
        Me.TableS003.Body.SetCellContent(0, 32, Me.TextBox227)
        Me.TableS003.Body.SetCellContent(0, 33, Me.TextBox231)
        Me.TableS003.Body.SetCellContent(0, 14, Me.TextBox40)
        Me.TableS003.Body.SetCellContent(0, 15, Me.TextBox14)
        Me.TableS003.Body.SetCellContent(0, 16, Me.TextBox24)
        Me.TableS003.Body.SetCellContent(0, 17, Me.TextBox45)
        Me.TableS003.Body.SetCellContent(0, 18, Me.TextBox47)
        Me.TableS003.Body.SetCellContent(0, 19, Me.TextBox48)
        Me.TableS003.Body.SetCellContent(0, 20, Me.TextBox55)
        Me.TableS003.Body.SetCellContent(0, 21, Me.TextBox56)
        Me.TableS003.Body.SetCellContent(0, 22, Me.TextBox99)
        Me.TableS003.Body.SetCellContent(0, 23, Me.TextBox60)
        Me.TableS003.Body.SetCellContent(0, 26, Me.TextBox34)
        Me.TableS003.Body.SetCellContent(0, 29, Me.TextBox53)
        Me.TableS003.Body.SetCellContent(0, 24, Me.TextBox61)
        Me.TableS003.Body.SetCellContent(0, 27, Me.TextBox42)
        Me.TableS003.Body.SetCellContent(0, 30, Me.TextBox59)
        Me.TableS003.Body.SetCellContent(0, 25, Me.TextBox62)
        Me.TableS003.Body.SetCellContent(0, 28, Me.TextBox49)
        Me.TableS003.Body.SetCellContent(0, 31, Me.TextBox63)
        TableGroup1.Name = "tableGroup"
        TableGroup1.ReportItem = Me.TextBox143
        TableGroup2.Name = "tableGroup1"
        TableGroup2.ReportItem = Me.TextBox137
        Group5.Name = "group5"
        Group5.ReportItem = Me.TextBox20
        Group3.Name = "group3"
        Group3.ReportItem = Me.TextBox30
        Group7.Name = "group7"
        Group7.ReportItem = Me.TextBox31
        Group2.ChildGroups.Add(Group5)
        Group2.ChildGroups.Add(Group3)
        Group2.ChildGroups.Add(Group7)
        Group2.Name = "group2"
        Group2.ReportItem = Me.TextBox12
        TableGroup3.ChildGroups.Add(Group2)
        TableGroup3.Name = "tableGroup2"
        TableGroup3.ReportItem = Me.TextBox11
        Group4.Name = "group4"
        Group4.ReportItem = Me.TextBox141
        Group9.Name = "group9"
        Group9.ReportItem = Me.TextBox142
        Group14.Name = "group14"
        Group14.ReportItem = Me.TextBox145
        Group1.ChildGroups.Add(Group4)
        Group1.ChildGroups.Add(Group9)
        Group1.ChildGroups.Add(Group14)
        Group1.Name = "group1"
        Group1.ReportItem = Me.TextBox139
        Group.ChildGroups.Add(Group1)
        Group.Name = "group"
        Group.ReportItem = Me.TextBox144
        Group11.Name = "group11"
        Group11.ReportItem = Me.TextBox150
        Group17.Name = "group17"
        Group17.ReportItem = Me.TextBox156
        Group23.Name = "group23"
        Group23.ReportItem = Me.TextBox152
        Group8.ChildGroups.Add(Group11)
        Group8.ChildGroups.Add(Group17)
        Group8.ChildGroups.Add(Group23)
        Group8.Name = "group8"
        Group8.ReportItem = Me.TextBox154
        Group6.ChildGroups.Add(Group8)
        Group6.Name = "group6"
        Group6.ReportItem = Me.TextBox151
        Group20.Name = "group20"
        Group20.ReportItem = Me.TextBox170
        Group26.Name = "group26"
        Group26.ReportItem = Me.TextBox168
        Group32.Name = "group32"
        Group32.ReportItem = Me.TextBox171
        Group15.ChildGroups.Add(Group20)
        Group15.ChildGroups.Add(Group26)
        Group15.ChildGroups.Add(Group32)
        Group15.Name = "group15"
        Group15.ReportItem = Me.TextBox176
        Group12.ChildGroups.Add(Group15)
        Group12.Name = "group12"
        Group12.ReportItem = Me.TextBox167
        Group30.Name = "group30"
        Group30.ReportItem = Me.TextBox78
        Group38.Name = "group38"
        Group38.ReportItem = Me.TextBox80
        Group42.Name = "group42"
        Group42.ReportItem = Me.TextBox82
        Group24.ChildGroups.Add(Group30)
        Group24.ChildGroups.Add(Group38)
        Group24.ChildGroups.Add(Group42)
        Group24.Name = "group24"
        Group24.ReportItem = Me.TextBox36
        Group21.ChildGroups.Add(Group24)
        Group21.Name = "group21"
        Group21.ReportItem = Me.TextBox15
        Group58.Name = "group58"
        Group58.ReportItem = Me.TextBox13
        Group61.Name = "group61"
        Group61.ReportItem = Me.TextBox23
        Group64.Name = "group64"
        Group64.ReportItem = Me.TextBox38
        Group57.ChildGroups.Add(Group58)
        Group57.ChildGroups.Add(Group61)
        Group57.ChildGroups.Add(Group64)
        Group57.Name = "group57"
        Group57.ReportItem = Me.TextBox10
        Group56.ChildGroups.Add(Group57)
        Group56.Name = "group56"
        Group56.ReportItem = Me.TextBox9
        Group79.Name = "group79"
        Group79.ReportItem = Me.TextBox79
        Group82.Name = "group82"
        Group82.ReportItem = Me.TextBox81
        Group85.Name = "group85"
        Group85.ReportItem = Me.TextBox83
        Group78.ChildGroups.Add(Group79)
        Group78.ChildGroups.Add(Group82)
        Group78.ChildGroups.Add(Group85)
        Group78.Name = "group78"
        Group78.ReportItem = Me.TextBox37
        Group77.ChildGroups.Add(Group78)
        Group77.Name = "group77"
        Group77.ReportItem = Me.TextBox22
        Group16.Name = "group16"
        Group16.ReportItem = Me.TextBox50
        Group22.Name = "group22"
        Group22.ReportItem = Me.TextBox52
        Group28.Name = "group28"
        Group28.ReportItem = Me.TextBox57
        Group13.ChildGroups.Add(Group16)
        Group13.ChildGroups.Add(Group22)
        Group13.ChildGroups.Add(Group28)
        Group13.Name = "group13"
        Group13.ReportItem = Me.TextBox43
        Group10.ChildGroups.Add(Group13)
        Group10.Name = "group10"
        Group10.ReportItem = Me.TextBox35
        Group34.Name = "group34"
        Group34.ReportItem = Me.TextBox33
        Group40.Name = "group40"
        Group40.ReportItem = Me.TextBox41
        Group46.Name = "group46"
        Group46.ReportItem = Me.TextBox46
        Group31.ChildGroups.Add(Group34)
        Group31.ChildGroups.Add(Group40)
        Group31.ChildGroups.Add(Group46)
        Group31.Name = "group31"
        Group31.ReportItem = Me.TextBox32
        Group29.ChildGroups.Add(Group31)
        Group29.Name = "group29"
        Group29.ReportItem = Me.TextBox29
        Group49.Name = "group49"
        Group49.ReportItem = Me.TextBox51
        Group52.Name = "group52"
        Group52.ReportItem = Me.TextBox54
        Group55.Name = "group55"
        Group55.ReportItem = Me.TextBox58
        Group48.ChildGroups.Add(Group49)
        Group48.ChildGroups.Add(Group52)
        Group48.ChildGroups.Add(Group55)
        Group48.Name = "group48"
        Group48.ReportItem = Me.TextBox44
        Group47.ChildGroups.Add(Group48)
        Group47.Name = "group47"
        Group47.ReportItem = Me.TextBox39
        Group98.Name = "group98"
        Group98.ReportItem = Me.TextBox8
        Group101.Name = "group101"
        Group101.ReportItem = Me.TextBox16
        Me.TableS003.ColumnGroups.Add(TableGroup1)
        Me.TableS003.ColumnGroups.Add(TableGroup2)
        Me.TableS003.ColumnGroups.Add(TableGroup3)
        Me.TableS003.ColumnGroups.Add(Group)
        Me.TableS003.ColumnGroups.Add(Group6)
        Me.TableS003.ColumnGroups.Add(Group12)
        Me.TableS003.ColumnGroups.Add(Group21)
        Me.TableS003.ColumnGroups.Add(Group56)
        Me.TableS003.ColumnGroups.Add(Group77)
        Me.TableS003.ColumnGroups.Add(Group10)
        Me.TableS003.ColumnGroups.Add(Group29)
        Me.TableS003.ColumnGroups.Add(Group47)
        Me.TableS003.ColumnGroups.Add(Group98)
        Me.TableS003.ColumnGroups.Add(Group101)
        Me.TableS003.ColumnHeadersPrintOnEveryPage = True
        Me.TableS003.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox138, Me.TextBox140, Me.TextBox126, Me.TextBox125, Me.TextBox124, Me.TextBox113, Me.TextBox114, Me.TextBox115, Me.TextBox163, Me.TextBox153, Me.TextBox158, Me.TextBox166, Me.TextBox169, Me.TextBox173, Me.TextBox227, Me.TextBox231, Me.TextBox40, Me.TextBox14, Me.TextBox24, Me.TextBox45, Me.TextBox47, Me.TextBox48, Me.TextBox55, Me.TextBox56, Me.TextBox99, Me.TextBox60, Me.TextBox34, Me.TextBox53, Me.TextBox61, Me.TextBox42, Me.TextBox59, Me.TextBox62, Me.TextBox49, Me.TextBox63, Me.TextBox143, Me.TextBox137, Me.TextBox11, Me.TextBox12, Me.TextBox20, Me.TextBox30, Me.TextBox31, Me.TextBox144, Me.TextBox139, Me.TextBox141, Me.TextBox142, Me.TextBox145, Me.TextBox151, Me.TextBox154, Me.TextBox150, Me.TextBox156, Me.TextBox152, Me.TextBox167, Me.TextBox176, Me.TextBox170, Me.TextBox168, Me.TextBox171, Me.TextBox15, Me.TextBox36, Me.TextBox78, Me.TextBox80, Me.TextBox82, Me.TextBox9, Me.TextBox10, Me.TextBox13, Me.TextBox23, Me.TextBox38, Me.TextBox22, Me.TextBox37, Me.TextBox79, Me.TextBox81, Me.TextBox83, Me.TextBox35, Me.TextBox43, Me.TextBox50, Me.TextBox52, Me.TextBox57, Me.TextBox29, Me.TextBox32, Me.TextBox33, Me.TextBox41, Me.TextBox46, Me.TextBox39, Me.TextBox44, Me.TextBox51, Me.TextBox54, Me.TextBox58, Me.TextBox8, Me.TextBox16})
        Me.TableS003.KeepTogether = False
        Me.TableS003.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TableS003.Name = "TableS003"
        TableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup.Name = "detailTableGroup"
        Me.TableS003.RowGroups.Add(TableGroup)
        Me.TableS003.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.65000343322754R), Telerik.Reporting.Drawing.Unit.Cm(1.540000319480896R))
        Me.TableS003.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TableS003.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TableS003.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)

    End Sub
End Class
End Namespace
