Namespace Relatorios.Alunos
Partial Public Class S003_Sub_Alineas
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart4()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        '
        'Table1.Body
        '
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox489)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox490)
        Me.Table1.Body.SetCellContent(0, 34, Me.TextBox491)
        Me.Table1.Body.SetCellContent(0, 35, Me.TextBox492)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox493)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox494)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox495)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox496)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox497)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox498)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox499)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox500)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox501)
        Me.Table1.Body.SetCellContent(0, 30, Me.TextBox502)
        Me.Table1.Body.SetCellContent(0, 31, Me.TextBox503)
        Me.Table1.Body.SetCellContent(0, 32, Me.TextBox504)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox505)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox506)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox507)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox508)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox509)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox510)
        Me.Table1.Body.SetCellContent(0, 29, Me.TextBox511)
        Me.Table1.Body.SetCellContent(0, 33, Me.TextBox512)
        '
        'tableGroup
        '
        TableGroup1.Name = "tableGroup"
        TableGroup1.ReportItem = Me.TextBox513
        '
        'tableGroup1
        '
        TableGroup2.Name = "tableGroup1"
        TableGroup2.ReportItem = Me.TextBox514
        '
        'group5
        '
        TableGroup5.Name = "group5"
        TableGroup5.ReportItem = Me.TextBox515
        '
        'group3
        '
        TableGroup6.Name = "group3"
        TableGroup6.ReportItem = Me.TextBox516
        '
        'group7
        '
        TableGroup7.Name = "group7"
        TableGroup7.ReportItem = Me.TextBox517
        '
        'group25
        '
        TableGroup8.Name = "group25"
        TableGroup8.ReportItem = Me.TextBox518
        '
        'group2
        '
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.ChildGroups.Add(TableGroup6)
        TableGroup4.ChildGroups.Add(TableGroup7)
        TableGroup4.ChildGroups.Add(TableGroup8)
        TableGroup4.Name = "group2"
        TableGroup4.ReportItem = Me.TextBox519
        '
        'tableGroup2
        '
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.Name = "tableGroup2"
        TableGroup3.ReportItem = Me.TextBox520
        '
        'group4
        '
        TableGroup11.Name = "group4"
        TableGroup11.ReportItem = Me.TextBox521
        '
        'group9
        '
        TableGroup12.Name = "group9"
        TableGroup12.ReportItem = Me.TextBox522
        '
        'group14
        '
        TableGroup13.Name = "group14"
        TableGroup13.ReportItem = Me.TextBox523
        '
        'group33
        '
        TableGroup14.Name = "group33"
        TableGroup14.ReportItem = Me.TextBox524
        '
        'group1
        '
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.ChildGroups.Add(TableGroup12)
        TableGroup10.ChildGroups.Add(TableGroup13)
        TableGroup10.ChildGroups.Add(TableGroup14)
        TableGroup10.Name = "group1"
        TableGroup10.ReportItem = Me.TextBox525
        '
        'group
        '
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup9.Name = "group"
        TableGroup9.ReportItem = Me.TextBox526
        '
        'group11
        '
        TableGroup17.Name = "group11"
        TableGroup17.ReportItem = Me.TextBox527
        '
        'group17
        '
        TableGroup18.Name = "group17"
        TableGroup18.ReportItem = Me.TextBox528
        '
        'group23
        '
        TableGroup19.Name = "group23"
        TableGroup19.ReportItem = Me.TextBox529
        '
        'group39
        '
        TableGroup20.Name = "group39"
        TableGroup20.ReportItem = Me.TextBox530
        '
        'group8
        '
        TableGroup16.ChildGroups.Add(TableGroup17)
        TableGroup16.ChildGroups.Add(TableGroup18)
        TableGroup16.ChildGroups.Add(TableGroup19)
        TableGroup16.ChildGroups.Add(TableGroup20)
        TableGroup16.Name = "group8"
        TableGroup16.ReportItem = Me.TextBox531
        '
        'group6
        '
        TableGroup15.ChildGroups.Add(TableGroup16)
        TableGroup15.Name = "group6"
        TableGroup15.ReportItem = Me.TextBox532
        '
        'group20
        '
        TableGroup23.Name = "group20"
        TableGroup23.ReportItem = Me.TextBox533
        '
        'group26
        '
        TableGroup24.Name = "group26"
        TableGroup24.ReportItem = Me.TextBox534
        '
        'group32
        '
        TableGroup25.Name = "group32"
        TableGroup25.ReportItem = Me.TextBox535
        '
        'group44
        '
        TableGroup26.Name = "group44"
        TableGroup26.ReportItem = Me.TextBox536
        '
        'group15
        '
        TableGroup22.ChildGroups.Add(TableGroup23)
        TableGroup22.ChildGroups.Add(TableGroup24)
        TableGroup22.ChildGroups.Add(TableGroup25)
        TableGroup22.ChildGroups.Add(TableGroup26)
        TableGroup22.Name = "group15"
        TableGroup22.ReportItem = Me.TextBox537
        '
        'group12
        '
        TableGroup21.ChildGroups.Add(TableGroup22)
        TableGroup21.Name = "group12"
        TableGroup21.ReportItem = Me.TextBox538
        '
        'group30
        '
        TableGroup29.Name = "group30"
        TableGroup29.ReportItem = Me.TextBox539
        '
        'group38
        '
        TableGroup30.Name = "group38"
        TableGroup30.ReportItem = Me.TextBox540
        '
        'group42
        '
        TableGroup31.Name = "group42"
        TableGroup31.ReportItem = Me.TextBox541
        '
        'group48
        '
        TableGroup32.Name = "group48"
        TableGroup32.ReportItem = Me.TextBox542
        '
        'group24
        '
        TableGroup28.ChildGroups.Add(TableGroup29)
        TableGroup28.ChildGroups.Add(TableGroup30)
        TableGroup28.ChildGroups.Add(TableGroup31)
        TableGroup28.ChildGroups.Add(TableGroup32)
        TableGroup28.Name = "group24"
        TableGroup28.ReportItem = Me.TextBox543
        '
        'group21
        '
        TableGroup27.ChildGroups.Add(TableGroup28)
        TableGroup27.Name = "group21"
        TableGroup27.ReportItem = Me.TextBox544
        '
        'group58
        '
        TableGroup35.Name = "group58"
        TableGroup35.ReportItem = Me.TextBox545
        '
        'group61
        '
        TableGroup36.Name = "group61"
        TableGroup36.ReportItem = Me.TextBox546
        '
        'group64
        '
        TableGroup37.Name = "group64"
        TableGroup37.ReportItem = Me.TextBox547
        '
        'group54
        '
        TableGroup38.Name = "group54"
        TableGroup38.ReportItem = Me.TextBox548
        '
        'group57
        '
        TableGroup34.ChildGroups.Add(TableGroup35)
        TableGroup34.ChildGroups.Add(TableGroup36)
        TableGroup34.ChildGroups.Add(TableGroup37)
        TableGroup34.ChildGroups.Add(TableGroup38)
        TableGroup34.Name = "group57"
        TableGroup34.ReportItem = Me.TextBox549
        '
        'group56
        '
        TableGroup33.ChildGroups.Add(TableGroup34)
        TableGroup33.Name = "group56"
        TableGroup33.ReportItem = Me.TextBox550
        '
        'group79
        '
        TableGroup41.Name = "group79"
        TableGroup41.ReportItem = Me.TextBox551
        '
        'group82
        '
        TableGroup42.Name = "group82"
        TableGroup42.ReportItem = Me.TextBox552
        '
        'group85
        '
        TableGroup43.Name = "group85"
        TableGroup43.ReportItem = Me.TextBox553
        '
        'group60
        '
        TableGroup44.Name = "group60"
        TableGroup44.ReportItem = Me.TextBox554
        '
        'group78
        '
        TableGroup40.ChildGroups.Add(TableGroup41)
        TableGroup40.ChildGroups.Add(TableGroup42)
        TableGroup40.ChildGroups.Add(TableGroup43)
        TableGroup40.ChildGroups.Add(TableGroup44)
        TableGroup40.Name = "group78"
        TableGroup40.ReportItem = Me.TextBox555
        '
        'group77
        '
        TableGroup39.ChildGroups.Add(TableGroup40)
        TableGroup39.Name = "group77"
        TableGroup39.ReportItem = Me.TextBox556
        '
        'group16
        '
        TableGroup47.Name = "group16"
        TableGroup47.ReportItem = Me.TextBox557
        '
        'group22
        '
        TableGroup48.Name = "group22"
        TableGroup48.ReportItem = Me.TextBox558
        '
        'group28
        '
        TableGroup49.Name = "group28"
        TableGroup49.ReportItem = Me.TextBox559
        '
        'group65
        '
        TableGroup50.Name = "group65"
        TableGroup50.ReportItem = Me.TextBox560
        '
        'group13
        '
        TableGroup46.ChildGroups.Add(TableGroup47)
        TableGroup46.ChildGroups.Add(TableGroup48)
        TableGroup46.ChildGroups.Add(TableGroup49)
        TableGroup46.ChildGroups.Add(TableGroup50)
        TableGroup46.Name = "group13"
        TableGroup46.ReportItem = Me.TextBox561
        '
        'group10
        '
        TableGroup45.ChildGroups.Add(TableGroup46)
        TableGroup45.Name = "group10"
        TableGroup45.ReportItem = Me.TextBox562
        '
        'group98
        '
        TableGroup51.Name = "group98"
        TableGroup51.ReportItem = Me.TextBox563
        '
        'group101
        '
        TableGroup52.Name = "group101"
        TableGroup52.ReportItem = Me.TextBox564
        '
        'Table1
        '
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnGroups.Add(TableGroup3)
        Me.Table1.ColumnGroups.Add(TableGroup9)
        Me.Table1.ColumnGroups.Add(TableGroup15)
        Me.Table1.ColumnGroups.Add(TableGroup21)
        Me.Table1.ColumnGroups.Add(TableGroup27)
        Me.Table1.ColumnGroups.Add(TableGroup33)
        Me.Table1.ColumnGroups.Add(TableGroup39)
        Me.Table1.ColumnGroups.Add(TableGroup45)
        Me.Table1.ColumnGroups.Add(TableGroup51)
        Me.Table1.ColumnGroups.Add(TableGroup52)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox4, Me.TextBox471, Me.TextBox479, Me.TextBox481, Me.TextBox482, Me.TextBox483, Me.TextBox484, Me.TextBox485, Me.TextBox486, Me.TextBox487, Me.TextBox488, Me.TextBox489, Me.TextBox490, Me.TextBox491, Me.TextBox492, Me.TextBox493, Me.TextBox494, Me.TextBox495, Me.TextBox496, Me.TextBox497, Me.TextBox498, Me.TextBox499, Me.TextBox500, Me.TextBox501, Me.TextBox502, Me.TextBox503, Me.TextBox504, Me.TextBox505, Me.TextBox506, Me.TextBox507, Me.TextBox508, Me.TextBox509, Me.TextBox510, Me.TextBox511, Me.TextBox512, Me.TextBox513, Me.TextBox514, Me.TextBox520, Me.TextBox519, Me.TextBox515, Me.TextBox516, Me.TextBox517, Me.TextBox518, Me.TextBox526, Me.TextBox525, Me.TextBox521, Me.TextBox522, Me.TextBox523, Me.TextBox524, Me.TextBox532, Me.TextBox531, Me.TextBox527, Me.TextBox528, Me.TextBox529, Me.TextBox530, Me.TextBox538, Me.TextBox537, Me.TextBox533, Me.TextBox534, Me.TextBox535, Me.TextBox536, Me.TextBox544, Me.TextBox543, Me.TextBox539, Me.TextBox540, Me.TextBox541, Me.TextBox542, Me.TextBox550, Me.TextBox549, Me.TextBox545, Me.TextBox546, Me.TextBox547, Me.TextBox548, Me.TextBox556, Me.TextBox555, Me.TextBox551, Me.TextBox552, Me.TextBox553, Me.TextBox554, Me.TextBox562, Me.TextBox561, Me.TextBox557, Me.TextBox558, Me.TextBox559, Me.TextBox560, Me.TextBox563, Me.TextBox564})
        Me.Table1.KeepTogether = False
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        TableGroup53.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup53.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup53)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.64999008178711R), Telerik.Reporting.Drawing.Unit.Cm(1.540000319480896R))
        Me.Table1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.Table1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    End Sub
End Class
End Namespace
