Namespace Relatorios.Alunos
Partial Class EB077
    Inherits Telerik.Reporting.Report

    #Region "Component Designer generated code"

    Private Sub InitializeComponentPart9()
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
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox163.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox163.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox163.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox163.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox163.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox163.Style.Font.Name = "Arial"
        Me.TextBox163.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox163.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox163.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox163.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox163.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox163.StyleName = ""
        Me.TextBox163.Value = "=Fields.TPC21"
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.3001000881195068R)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.GroupHeaderSection1.KeepTogether = False
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.GroupHeaderSection1.PageBreak = Telerik.Reporting.PageBreak.None
        Me.GroupHeaderSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.GroupHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.DataSource"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0000004768371582R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.10999870300293R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970454812049866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970454812049866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970454812049866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970454812049866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4599997103214264R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49967846274375916R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970454812049866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970454812049866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597044885158539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597044885158539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4599997103214264R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49967846274375916R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597044885158539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597044885158539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597044885158539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597044885158539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4599997103214264R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49967846274375916R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597044885158539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597044885158539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597044885158539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597044885158539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4599997103214264R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49967795610427856R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597044885158539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597044885158539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597044885158539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597044885158539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4599997103214264R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49967795610427856R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597044885158539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597044885158539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597044885158539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597044885158539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4599997103214264R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49967795610427856R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597044885158539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597044885158539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597044885158539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597044885158539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4599997103214264R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49967795610427856R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0000004768371582R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox57)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox58)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox59)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox132)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox131)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox130)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox126)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox127)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox128)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox129)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox125)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox124)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox123)
        Me.Table1.Body.SetCellContent(0, 44, Me.TextBox134)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox122)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox121)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox119)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox120)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox118)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox117)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox115)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox116)
        Me.Table1.Body.SetCellContent(0, 29, Me.TextBox114)
        Me.Table1.Body.SetCellContent(0, 32, Me.TextBox110)
        Me.Table1.Body.SetCellContent(0, 33, Me.TextBox113)
        Me.Table1.Body.SetCellContent(0, 34, Me.TextBox112)
        Me.Table1.Body.SetCellContent(0, 35, Me.TextBox111)
        Me.Table1.Body.SetCellContent(0, 38, Me.TextBox108)
        Me.Table1.Body.SetCellContent(0, 39, Me.TextBox106)
        Me.Table1.Body.SetCellContent(0, 40, Me.TextBox107)
        Me.Table1.Body.SetCellContent(0, 41, Me.TextBox109)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox34)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox56)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox84)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox254)
        Me.Table1.Body.SetCellContent(0, 31, Me.TextBox43)
        Me.Table1.Body.SetCellContent(0, 37, Me.TextBox87)
        Me.Table1.Body.SetCellContent(0, 43, Me.TextBox223)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox162)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox10)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox14)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox16)
        Me.Table1.Body.SetCellContent(0, 30, Me.TextBox18)
        Me.Table1.Body.SetCellContent(0, 36, Me.TextBox31)
        Me.Table1.Body.SetCellContent(0, 42, Me.TextBox9)
        TableGroup1.ReportItem = Me.TextBox135
        TableGroup2.ReportItem = Me.TextBox136
        TableGroup4.Name = "Group3"
        TableGroup4.ReportItem = Me.TextBox143
        TableGroup5.Name = "Group2"
        TableGroup5.ReportItem = Me.TextBox137
        TableGroup6.Name = "Group5"
        TableGroup6.ReportItem = Me.TextBox142
        TableGroup7.Name = "Group7"
        TableGroup7.ReportItem = Me.TextBox145
        TableGroup8.Name = "group"
        TableGroup8.ReportItem = Me.TextBox13
        TableGroup9.Name = "Group54"
        TableGroup9.ReportItem = Me.TextBox44
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.ChildGroups.Add(TableGroup5)
        TableGroup3.ChildGroups.Add(TableGroup6)
        TableGroup3.ChildGroups.Add(TableGroup7)
        TableGroup3.ChildGroups.Add(TableGroup8)
        TableGroup3.ChildGroups.Add(TableGroup9)
        TableGroup3.ReportItem = Me.txtDisc1
        TableGroup11.Name = "Group4"
        TableGroup11.ReportItem = Me.TextBox146
        TableGroup12.Name = "Group8"
        TableGroup12.ReportItem = Me.TextBox148
        TableGroup13.Name = "Group10"
        TableGroup13.ReportItem = Me.TextBox152
        TableGroup14.Name = "Group12"
        TableGroup14.ReportItem = Me.TextBox154
        TableGroup15.Name = "group1"
        TableGroup15.ReportItem = Me.TextBox15
        TableGroup16.Name = "Group58"
        TableGroup16.ReportItem = Me.TextBox82
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.ChildGroups.Add(TableGroup12)
        TableGroup10.ChildGroups.Add(TableGroup13)
        TableGroup10.ChildGroups.Add(TableGroup14)
        TableGroup10.ChildGroups.Add(TableGroup15)
        TableGroup10.ChildGroups.Add(TableGroup16)
        TableGroup10.Name = "Group1"
        TableGroup10.ReportItem = Me.txtDisc2
        TableGroup18.Name = "Group9"
        TableGroup18.ReportItem = Me.TextBox3
        TableGroup19.Name = "Group13"
        TableGroup19.ReportItem = Me.TextBox24
        TableGroup20.Name = "Group15"
        TableGroup20.ReportItem = Me.TextBox35
        TableGroup21.Name = "Group17"
        TableGroup21.ReportItem = Me.TextBox45
        TableGroup22.Name = "group2"
        TableGroup22.ReportItem = Me.TextBox17
        TableGroup23.Name = "Group60"
        TableGroup23.ReportItem = Me.TextBox85
        TableGroup17.ChildGroups.Add(TableGroup18)
        TableGroup17.ChildGroups.Add(TableGroup19)
        TableGroup17.ChildGroups.Add(TableGroup20)
        TableGroup17.ChildGroups.Add(TableGroup21)
        TableGroup17.ChildGroups.Add(TableGroup22)
        TableGroup17.ChildGroups.Add(TableGroup23)
        TableGroup17.Name = "Group6"
        TableGroup17.ReportItem = Me.txtDisc3
        TableGroup25.Name = "Group19"
        TableGroup25.ReportItem = Me.TextBox4
        TableGroup26.Name = "Group21"
        TableGroup26.ReportItem = Me.TextBox25
        TableGroup27.Name = "Group23"
        TableGroup27.ReportItem = Me.TextBox36
        TableGroup28.Name = "Group25"
        TableGroup28.ReportItem = Me.TextBox46
        TableGroup29.Name = "group3"
        TableGroup29.ReportItem = Me.TextBox20
        TableGroup30.Name = "Group62"
        TableGroup30.ReportItem = Me.TextBox255
        TableGroup24.ChildGroups.Add(TableGroup25)
        TableGroup24.ChildGroups.Add(TableGroup26)
        TableGroup24.ChildGroups.Add(TableGroup27)
        TableGroup24.ChildGroups.Add(TableGroup28)
        TableGroup24.ChildGroups.Add(TableGroup29)
        TableGroup24.ChildGroups.Add(TableGroup30)
        TableGroup24.Name = "Group18"
        TableGroup24.ReportItem = Me.txtDisc4
        TableGroup32.Name = "Group27"
        TableGroup32.ReportItem = Me.TextBox5
        TableGroup33.Name = "Group14"
        TableGroup33.ReportItem = Me.TextBox26
        TableGroup34.Name = "Group20"
        TableGroup34.ReportItem = Me.TextBox37
        TableGroup35.Name = "Group24"
        TableGroup35.ReportItem = Me.TextBox47
        TableGroup36.Name = "group4"
        TableGroup36.ReportItem = Me.TextBox32
        TableGroup37.Name = "Group49"
        TableGroup37.ReportItem = Me.TextBox55
        TableGroup31.ChildGroups.Add(TableGroup32)
        TableGroup31.ChildGroups.Add(TableGroup33)
        TableGroup31.ChildGroups.Add(TableGroup34)
        TableGroup31.ChildGroups.Add(TableGroup35)
        TableGroup31.ChildGroups.Add(TableGroup36)
        TableGroup31.ChildGroups.Add(TableGroup37)
        TableGroup31.Name = "Group26"
        TableGroup31.ReportItem = Me.txtDisc5
        TableGroup39.Name = "Group29"
        TableGroup39.ReportItem = Me.TextBox6
        TableGroup40.Name = "Group16"
        TableGroup40.ReportItem = Me.TextBox27
        TableGroup41.Name = "Group30"
        TableGroup41.ReportItem = Me.TextBox38
        TableGroup42.Name = "Group32"
        TableGroup42.ReportItem = Me.TextBox50
        TableGroup43.Name = "group5"
        TableGroup43.ReportItem = Me.TextBox41
        TableGroup44.Name = "Group55"
        TableGroup44.ReportItem = Me.TextBox96
        TableGroup38.ChildGroups.Add(TableGroup39)
        TableGroup38.ChildGroups.Add(TableGroup40)
        TableGroup38.ChildGroups.Add(TableGroup41)
        TableGroup38.ChildGroups.Add(TableGroup42)
        TableGroup38.ChildGroups.Add(TableGroup43)
        TableGroup38.ChildGroups.Add(TableGroup44)
        TableGroup38.Name = "Group28"
        TableGroup38.ReportItem = Me.txtDisc6
        TableGroup46.Name = "Group22"
        TableGroup46.ReportItem = Me.TextBox7
        TableGroup47.Name = "Group33"
        TableGroup47.ReportItem = Me.TextBox28
        TableGroup48.Name = "Group35"
        TableGroup48.ReportItem = Me.TextBox39
        TableGroup49.Name = "Group37"
        TableGroup49.ReportItem = Me.TextBox51
        TableGroup50.Name = "group6"
        TableGroup50.ReportItem = Me.TextBox8
        TableGroup51.Name = "Group64"
        TableGroup51.ReportItem = Me.TextBox86
        TableGroup45.ChildGroups.Add(TableGroup46)
        TableGroup45.ChildGroups.Add(TableGroup47)
        TableGroup45.ChildGroups.Add(TableGroup48)
        TableGroup45.ChildGroups.Add(TableGroup49)
        TableGroup45.ChildGroups.Add(TableGroup50)
        TableGroup45.ChildGroups.Add(TableGroup51)
        TableGroup45.Name = "Group11"
        TableGroup45.ReportItem = Me.txtDisc7
        TableGroup52.Name = "Group63"
        TableGroup52.ReportItem = Me.TextBox241
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnGroups.Add(TableGroup3)
        Me.Table1.ColumnGroups.Add(TableGroup10)
        Me.Table1.ColumnGroups.Add(TableGroup17)
        Me.Table1.ColumnGroups.Add(TableGroup24)
        Me.Table1.ColumnGroups.Add(TableGroup31)
        Me.Table1.ColumnGroups.Add(TableGroup38)
        Me.Table1.ColumnGroups.Add(TableGroup45)
        Me.Table1.ColumnGroups.Add(TableGroup52)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox132, Me.TextBox131, Me.TextBox130, Me.TextBox126, Me.TextBox127, Me.TextBox128, Me.TextBox129, Me.TextBox125, Me.TextBox124, Me.TextBox123, Me.TextBox134, Me.TextBox122, Me.TextBox121, Me.TextBox119, Me.TextBox120, Me.TextBox118, Me.TextBox117, Me.TextBox115, Me.TextBox116, Me.TextBox114, Me.TextBox110, Me.TextBox113, Me.TextBox112, Me.TextBox111, Me.TextBox108, Me.TextBox106, Me.TextBox107, Me.TextBox109, Me.TextBox34, Me.TextBox56, Me.TextBox84, Me.TextBox254, Me.TextBox43, Me.TextBox87, Me.TextBox223, Me.TextBox162, Me.TextBox10, Me.TextBox14, Me.TextBox16, Me.TextBox18, Me.TextBox31, Me.TextBox9, Me.TextBox135, Me.TextBox136, Me.txtDisc1, Me.TextBox143, Me.TextBox137, Me.TextBox142, Me.TextBox145, Me.TextBox13, Me.TextBox44, Me.txtDisc2, Me.TextBox146, Me.TextBox148, Me.TextBox152, Me.TextBox154, Me.TextBox15, Me.TextBox82, Me.txtDisc3, Me.TextBox3, Me.TextBox24, Me.TextBox35, Me.TextBox45, Me.TextBox17, Me.TextBox85, Me.txtDisc4, Me.TextBox4, Me.TextBox25, Me.TextBox36, Me.TextBox46, Me.TextBox20, Me.TextBox255, Me.txtDisc5, Me.TextBox5, Me.TextBox26, Me.TextBox37, Me.TextBox47, Me.TextBox32, Me.TextBox55, Me.txtDisc6, Me.TextBox6, Me.TextBox27, Me.TextBox38, Me.TextBox50, Me.TextBox41, Me.TextBox96, Me.txtDisc7, Me.TextBox7, Me.TextBox28, Me.TextBox39, Me.TextBox51, Me.TextBox8, Me.TextBox86, Me.TextBox241})
        Me.Table1.KeepTogether = False
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table1.Name = "Table1"
        Me.Table1.NoDataStyle.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table1.NoDataStyle.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TableGroup53.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup53.Name = "DetailGroup"
        Me.Table1.RowGroups.Add(TableGroup53)
        Me.Table1.RowHeadersPrintOnEveryPage = True
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699466705322266R), Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842R))
        Me.Table1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    End Sub

    #End Region
End Class
End Namespace
