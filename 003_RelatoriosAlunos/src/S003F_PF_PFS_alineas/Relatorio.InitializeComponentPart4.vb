Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos.S003F_PF_PFS_alineas
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart4()

        'Create some groups
        Dim columnGroupA As New Telerik.Reporting.TableGroup()
        Dim columnGroupA1 As New Telerik.Reporting.TableGroup()
        Dim columnGroupA2 As New Telerik.Reporting.TableGroup()
        Dim group2 As New Telerik.Reporting.TableGroup()
        Dim group5 As New Telerik.Reporting.TableGroup()
        Dim group3 As New Telerik.Reporting.TableGroup()
        Dim group7 As New Telerik.Reporting.TableGroup()
        Dim group10 As New Telerik.Reporting.TableGroup()
        Dim group19 As New Telerik.Reporting.TableGroup()
        Dim group22 As New Telerik.Reporting.TableGroup()
        Dim columnGroupB As New Telerik.Reporting.TableGroup()
        Dim group1 As New Telerik.Reporting.TableGroup()
        Dim group4 As New Telerik.Reporting.TableGroup()
        Dim group9 As New Telerik.Reporting.TableGroup()
        Dim group14 As New Telerik.Reporting.TableGroup()
        Dim group18 As New Telerik.Reporting.TableGroup()
        Dim group28 As New Telerik.Reporting.TableGroup()
        Dim group25 As New Telerik.Reporting.TableGroup()
        Dim columnGroupB2 As New Telerik.Reporting.TableGroup()
        Dim group8 As New Telerik.Reporting.TableGroup()
        Dim group11 As New Telerik.Reporting.TableGroup()
        Dim group17 As New Telerik.Reporting.TableGroup()
        Dim group23 As New Telerik.Reporting.TableGroup()
        Dim group27 As New Telerik.Reporting.TableGroup()
        Dim group37 As New Telerik.Reporting.TableGroup()
        Dim group31 As New Telerik.Reporting.TableGroup()
        Dim columnGroupB5 As New Telerik.Reporting.TableGroup()
        Dim group15 As New Telerik.Reporting.TableGroup()
        Dim group20 As New Telerik.Reporting.TableGroup()
        Dim group26 As New Telerik.Reporting.TableGroup()
        Dim group32 As New Telerik.Reporting.TableGroup()
        Dim group36 As New Telerik.Reporting.TableGroup()
        Dim group29 As New Telerik.Reporting.TableGroup()
        Dim group33 As New Telerik.Reporting.TableGroup()
        Dim group21 As New Telerik.Reporting.TableGroup()
        Dim group24 As New Telerik.Reporting.TableGroup()
        Dim group30 As New Telerik.Reporting.TableGroup()
        Dim group38 As New Telerik.Reporting.TableGroup()
        Dim group42 As New Telerik.Reporting.TableGroup()
        Dim group46 As New Telerik.Reporting.TableGroup()
        Dim group55 As New Telerik.Reporting.TableGroup()
        Dim group34 As New Telerik.Reporting.TableGroup()
        Dim columnGroupB7 As New Telerik.Reporting.TableGroup()
        Dim group57 As New Telerik.Reporting.TableGroup()
        Dim group58 As New Telerik.Reporting.TableGroup()
        Dim group61 As New Telerik.Reporting.TableGroup()
        Dim group64 As New Telerik.Reporting.TableGroup()
        Dim group67 As New Telerik.Reporting.TableGroup()
        Dim group76 As New Telerik.Reporting.TableGroup()
        Dim group35 As New Telerik.Reporting.TableGroup()
        Dim group77 As New Telerik.Reporting.TableGroup()
        Dim group78 As New Telerik.Reporting.TableGroup()
        Dim group79 As New Telerik.Reporting.TableGroup()
        Dim group82 As New Telerik.Reporting.TableGroup()
        Dim group85 As New Telerik.Reporting.TableGroup()
        Dim group88 As New Telerik.Reporting.TableGroup()
        Dim group97 As New Telerik.Reporting.TableGroup()
        Dim group39 As New Telerik.Reporting.TableGroup()
        Dim group98 As New Telerik.Reporting.TableGroup()
        Dim group101 As New Telerik.Reporting.TableGroup()
        Dim detailsGroup As New Telerik.Reporting.TableGroup()

        columnGroupA.Name = "tableGroup"
        columnGroupA.ReportItem = Me.TextBox143

        columnGroupA1.Name = "tableGroup1"
        columnGroupA1.ReportItem = Me.TextBox137

        group5.Name = "group5"
        group5.ReportItem = Me.TextBox20
        group3.Name = "group3"
        group3.ReportItem = Me.TextBox30
        group7.Name = "group7"
        group7.ReportItem = Me.TextBox31
        group10.Name = "group10"
        group10.ReportItem = Me.TextBox32
        group19.Name = "group19"
        group19.ReportItem = Me.TextBox34
        group22.Name = "group22"
        group22.ReportItem = Me.TextBox17
        group2.ChildGroups.Add(group5)
        group2.ChildGroups.Add(group3)
        group2.ChildGroups.Add(group7)
        group2.ChildGroups.Add(group10)
        group2.ChildGroups.Add(group19)
        group2.ChildGroups.Add(group22)
        group2.Name = "group2"
        group2.ReportItem = Me.TextBox12

        columnGroupA2.ChildGroups.Add(group2)
        columnGroupA2.Name = "tableGroup2"
        columnGroupA2.ReportItem = Me.TextBox11

        group4.Name = "group4"
        group4.ReportItem = Me.TextBox141
        group9.Name = "group9"
        group9.ReportItem = Me.TextBox142
        group14.Name = "group14"
        group14.ReportItem = Me.TextBox145
        group18.Name = "group18"
        group18.ReportItem = Me.TextBox146
        group28.Name = "group28"
        group28.ReportItem = Me.TextBox149
        group25.Name = "group25"
        group25.ReportItem = Me.TextBox18
        group1.ChildGroups.Add(group4)
        group1.ChildGroups.Add(group9)
        group1.ChildGroups.Add(group14)
        group1.ChildGroups.Add(group18)
        group1.ChildGroups.Add(group28)
        group1.ChildGroups.Add(group25)
        group1.Name = "group1"
        group1.ReportItem = Me.TextBox139

        columnGroupB.ChildGroups.Add(group1)
        columnGroupB.Name = "group"
        columnGroupB.ReportItem = Me.TextBox144
        group11.Name = "group11"
        group11.ReportItem = Me.TextBox150
        group17.Name = "group17"
        group17.ReportItem = Me.TextBox156
        group23.Name = "group23"
        group23.ReportItem = Me.TextBox152
        group27.Name = "group27"
        group27.ReportItem = Me.TextBox157
        group37.Name = "group37"
        group37.ReportItem = Me.TextBox161
        group31.Name = "group31"
        group31.ReportItem = Me.TextBox19
        group8.ChildGroups.Add(group11)
        group8.ChildGroups.Add(group17)
        group8.ChildGroups.Add(group23)
        group8.ChildGroups.Add(group27)
        group8.ChildGroups.Add(group37)
        group8.ChildGroups.Add(group31)
        group8.Name = "group8"
        group8.ReportItem = Me.TextBox154

        columnGroupB2.ChildGroups.Add(group8)
        columnGroupB2.Name = "group6"
        columnGroupB2.ReportItem = Me.TextBox151
        group20.Name = "group20"
        group20.ReportItem = Me.TextBox170
        group26.Name = "group26"
        group26.ReportItem = Me.TextBox168
        group32.Name = "group32"
        group32.ReportItem = Me.TextBox171
        group36.Name = "group36"
        group36.ReportItem = Me.TextBox172
        group29.Name = "group29"
        group29.ReportItem = Me.TextBox89
        group33.Name = "group33"
        group33.ReportItem = Me.TextBox29
        group15.ChildGroups.Add(group20)
        group15.ChildGroups.Add(group26)
        group15.ChildGroups.Add(group32)
        group15.ChildGroups.Add(group36)
        group15.ChildGroups.Add(group29)
        group15.ChildGroups.Add(group33)
        group15.Name = "group15"
        group15.ReportItem = Me.TextBox176

        columnGroupB5.ChildGroups.Add(group15)
        columnGroupB5.Name = "group12"
        columnGroupB5.ReportItem = Me.TextBox167

        group30.Name = "group30"
        group30.ReportItem = Me.TextBox78
        group38.Name = "group38"
        group38.ReportItem = Me.TextBox80
        group42.Name = "group42"
        group42.ReportItem = Me.TextBox82
        group46.Name = "group46"
        group46.ReportItem = Me.TextBox84
        group55.Name = "group55"
        group55.ReportItem = Me.TextBox90
        group34.Name = "group34"
        group34.ReportItem = Me.TextBox28
        group24.ChildGroups.Add(group30)
        group24.ChildGroups.Add(group38)
        group24.ChildGroups.Add(group42)
        group24.ChildGroups.Add(group46)
        group24.ChildGroups.Add(group55)
        group24.ChildGroups.Add(group34)
        group24.Name = "group24"
        group24.ReportItem = Me.TextBox36

        group21.ChildGroups.Add(group24)
        group21.Name = "group21"
        group21.ReportItem = Me.TextBox15

        group58.Name = "group58"
        group58.ReportItem = Me.TextBox13
        group61.Name = "group61"
        group61.ReportItem = Me.TextBox23
        group64.Name = "group64"
        group64.ReportItem = Me.TextBox38
        group67.Name = "group67"
        group67.ReportItem = Me.TextBox42
        group76.Name = "group76"
        group76.ReportItem = Me.TextBox54
        group35.Name = "group35"
        group35.ReportItem = Me.TextBox35
        group57.ChildGroups.Add(group58)
        group57.ChildGroups.Add(group61)
        group57.ChildGroups.Add(group64)
        group57.ChildGroups.Add(group67)
        group57.ChildGroups.Add(group76)
        group57.ChildGroups.Add(group35)
        group57.Name = "group57"
        group57.ReportItem = Me.TextBox10

        columnGroupB7.ChildGroups.Add(group57)
        columnGroupB7.Name = "group56"
        columnGroupB7.ReportItem = Me.TextBox9

        group79.Name = "group79"
        group79.ReportItem = Me.TextBox79
        group82.Name = "group82"
        group82.ReportItem = Me.TextBox81
        group85.Name = "group85"
        group85.ReportItem = Me.TextBox83
        group88.Name = "group88"
        group88.ReportItem = Me.TextBox85
        group97.Name = "group97"
        group97.ReportItem = Me.TextBox91
        group39.Name = "group39"
        group39.ReportItem = Me.TextBox50
        group78.ChildGroups.Add(group79)
        group78.ChildGroups.Add(group82)
        group78.ChildGroups.Add(group85)
        group78.ChildGroups.Add(group88)
        group78.ChildGroups.Add(group97)
        group78.ChildGroups.Add(group39)
        group78.Name = "group78"
        group78.ReportItem = Me.TextBox37

        group77.ChildGroups.Add(group78)
        group77.Name = "group77"
        group77.ReportItem = Me.TextBox22

        group98.Name = "group98"
        group98.ReportItem = Me.TextBox8

        group101.Name = "group101"
        group101.ReportItem = Me.TextBox16

        Me.Table1.ColumnGroups.Add(columnGroupA)
        Me.Table1.ColumnGroups.Add(columnGroupA1)
        Me.Table1.ColumnGroups.Add(columnGroupA2)
        Me.Table1.ColumnGroups.Add(columnGroupB)
        Me.Table1.ColumnGroups.Add(columnGroupB2)
        Me.Table1.ColumnGroups.Add(columnGroupB5)
        Me.Table1.ColumnGroups.Add(group21)
        Me.Table1.ColumnGroups.Add(columnGroupB7)
        Me.Table1.ColumnGroups.Add(group77)
        Me.Table1.ColumnGroups.Add(group98)
        Me.Table1.ColumnGroups.Add(group101)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox138, Me.TextBox140, Me.TextBox155, Me.TextBox126, Me.TextBox125, Me.TextBox124, Me.TextBox123, Me.TextBox113, Me.TextBox114, Me.TextBox115, Me.TextBox116, Me.TextBox118, Me.TextBox163, Me.TextBox153, Me.TextBox158, Me.TextBox162, Me.TextBox107, Me.TextBox166, Me.TextBox169, Me.TextBox173, Me.TextBox177, Me.TextBox181, Me.TextBox227, Me.TextBox231, Me.TextBox40, Me.TextBox14, Me.TextBox24, Me.TextBox39, Me.TextBox44, Me.TextBox45, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox53, Me.TextBox55, Me.TextBox56, Me.TextBox99, Me.TextBox101, Me.TextBox105, Me.TextBox21, Me.TextBox26, Me.TextBox25, Me.TextBox27, Me.TextBox33, Me.TextBox41, Me.TextBox43, Me.TextBox143, Me.TextBox137, Me.TextBox11, Me.TextBox12, Me.TextBox20, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox34, Me.TextBox17, Me.TextBox144, Me.TextBox139, Me.TextBox141, Me.TextBox142, Me.TextBox145, Me.TextBox146, Me.TextBox149, Me.TextBox18, Me.TextBox151, Me.TextBox154, Me.TextBox150, Me.TextBox156, Me.TextBox152, Me.TextBox157, Me.TextBox161, Me.TextBox19, Me.TextBox167, Me.TextBox176, Me.TextBox170, Me.TextBox168, Me.TextBox171, Me.TextBox172, Me.TextBox89, Me.TextBox29, Me.TextBox15, Me.TextBox36, Me.TextBox78, Me.TextBox80, Me.TextBox82, Me.TextBox84, Me.TextBox90, Me.TextBox28, Me.TextBox9, Me.TextBox10, Me.TextBox13, Me.TextBox23, Me.TextBox38, Me.TextBox42, Me.TextBox54, Me.TextBox35, Me.TextBox22, Me.TextBox37, Me.TextBox79, Me.TextBox81, Me.TextBox83, Me.TextBox85, Me.TextBox91, Me.TextBox50, Me.TextBox8, Me.TextBox16})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Table1.Name = "Table1"
        detailsGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailsGroup.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailsGroup)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(277.13742065429688R), Telerik.Reporting.Drawing.Unit.Cm(1.3999997377395629R))
        Me.Table1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.Table1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    End Sub
End Class
End Namespace
