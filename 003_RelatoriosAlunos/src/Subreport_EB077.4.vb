Namespace Relatorios.Alunos
Partial Public Class Subreport_EB077
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart9()
        Dim tablegroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'Table1.Body
        '
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597046375274658R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4599997103214264R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49967849254608154R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597046375274658R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597046375274658R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970451831817627R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970451831817627R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4599997103214264R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49967849254608154R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970451831817627R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970451831817627R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970451831817627R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970451831817627R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4599997103214264R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49967849254608154R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970451831817627R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970451831817627R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970451831817627R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970451831817627R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4599997103214264R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49967798590660095R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970451831817627R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970451831817627R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970451831817627R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970451831817627R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4599997103214264R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49967798590660095R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970451831817627R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970451831817627R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970451831817627R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970451831817627R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4599997103214264R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49967798590660095R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970451831817627R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970451831817627R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970451831817627R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45970451831817627R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4599997103214264R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49967798590660095R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0000007152557373R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R)))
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
        tablegroup1.ReportItem = Me.TextBox135
        tablegroup2.ReportItem = Me.TextBox136
        tablegroup4.Name = "Group3"
        tablegroup4.ReportItem = Me.TextBox143
        tablegroup5.Name = "Group2"
        tablegroup5.ReportItem = Me.TextBox137
        tablegroup6.Name = "Group5"
        tablegroup6.ReportItem = Me.TextBox142
        tablegroup7.Name = "Group7"
        tablegroup7.ReportItem = Me.TextBox145
        tablegroup8.Name = "group"
        tablegroup8.ReportItem = Me.TextBox13
        tablegroup9.Name = "Group54"
        tablegroup9.ReportItem = Me.TextBox44
        tablegroup3.ChildGroups.Add(tablegroup4)
        tablegroup3.ChildGroups.Add(tablegroup5)
        tablegroup3.ChildGroups.Add(tablegroup6)
        tablegroup3.ChildGroups.Add(tablegroup7)
        tablegroup3.ChildGroups.Add(tablegroup8)
        tablegroup3.ChildGroups.Add(tablegroup9)
        tablegroup3.ReportItem = Me.txtDisc1
        tablegroup11.Name = "Group4"
        tablegroup11.ReportItem = Me.TextBox146
        tablegroup12.Name = "Group8"
        tablegroup12.ReportItem = Me.TextBox148
        tablegroup13.Name = "Group10"
        tablegroup13.ReportItem = Me.TextBox152
        tablegroup14.Name = "Group12"
        tablegroup14.ReportItem = Me.TextBox154
        tablegroup15.Name = "group1"
        tablegroup15.ReportItem = Me.TextBox15
        tablegroup16.Name = "Group58"
        tablegroup16.ReportItem = Me.TextBox82
        tablegroup10.ChildGroups.Add(tablegroup11)
        tablegroup10.ChildGroups.Add(tablegroup12)
        tablegroup10.ChildGroups.Add(tablegroup13)
        tablegroup10.ChildGroups.Add(tablegroup14)
        tablegroup10.ChildGroups.Add(tablegroup15)
        tablegroup10.ChildGroups.Add(tablegroup16)
        tablegroup10.Name = "Group1"
        tablegroup10.ReportItem = Me.txtDisc2
        tablegroup18.Name = "Group9"
        tablegroup18.ReportItem = Me.TextBox3
        tablegroup19.Name = "Group13"
        tablegroup19.ReportItem = Me.TextBox24
        tablegroup20.Name = "Group15"
        tablegroup20.ReportItem = Me.TextBox35
        tablegroup21.Name = "Group17"
        tablegroup21.ReportItem = Me.TextBox45
        tablegroup22.Name = "group2"
        tablegroup22.ReportItem = Me.TextBox17
        tablegroup23.Name = "Group60"
        tablegroup23.ReportItem = Me.TextBox85
        tablegroup17.ChildGroups.Add(tablegroup18)
        tablegroup17.ChildGroups.Add(tablegroup19)
        tablegroup17.ChildGroups.Add(tablegroup20)
        tablegroup17.ChildGroups.Add(tablegroup21)
        tablegroup17.ChildGroups.Add(tablegroup22)
        tablegroup17.ChildGroups.Add(tablegroup23)
        tablegroup17.Name = "Group6"
        tablegroup17.ReportItem = Me.txtDisc3
        tablegroup25.Name = "Group19"
        tablegroup25.ReportItem = Me.TextBox4
        tablegroup26.Name = "Group21"
        tablegroup26.ReportItem = Me.TextBox25
        tablegroup27.Name = "Group23"
        tablegroup27.ReportItem = Me.TextBox36
        tablegroup28.Name = "Group25"
        tablegroup28.ReportItem = Me.TextBox46
        tablegroup29.Name = "group3"
        tablegroup29.ReportItem = Me.TextBox20
        tablegroup30.Name = "Group62"
        tablegroup30.ReportItem = Me.TextBox255
        tablegroup24.ChildGroups.Add(tablegroup25)
        tablegroup24.ChildGroups.Add(tablegroup26)
        tablegroup24.ChildGroups.Add(tablegroup27)
        tablegroup24.ChildGroups.Add(tablegroup28)
        tablegroup24.ChildGroups.Add(tablegroup29)
        tablegroup24.ChildGroups.Add(tablegroup30)
        tablegroup24.Name = "Group18"
        tablegroup24.ReportItem = Me.txtDisc4
        tablegroup32.Name = "Group27"
        tablegroup32.ReportItem = Me.TextBox5
        tablegroup33.Name = "Group14"
        tablegroup33.ReportItem = Me.TextBox26
        tablegroup34.Name = "Group20"
        tablegroup34.ReportItem = Me.TextBox37
        tablegroup35.Name = "Group24"
        tablegroup35.ReportItem = Me.TextBox47
        tablegroup36.Name = "group4"
        tablegroup36.ReportItem = Me.TextBox32
        tablegroup37.Name = "Group49"
        tablegroup37.ReportItem = Me.TextBox55
        tablegroup31.ChildGroups.Add(tablegroup32)
        tablegroup31.ChildGroups.Add(tablegroup33)
        tablegroup31.ChildGroups.Add(tablegroup34)
        tablegroup31.ChildGroups.Add(tablegroup35)
        tablegroup31.ChildGroups.Add(tablegroup36)
        tablegroup31.ChildGroups.Add(tablegroup37)
        tablegroup31.Name = "Group26"
        tablegroup31.ReportItem = Me.txtDisc5
        tablegroup39.Name = "Group29"
        tablegroup39.ReportItem = Me.TextBox6
        tablegroup40.Name = "Group16"
        tablegroup40.ReportItem = Me.TextBox27
        tablegroup41.Name = "Group30"
        tablegroup41.ReportItem = Me.TextBox38
        tablegroup42.Name = "Group32"
        tablegroup42.ReportItem = Me.TextBox50
        tablegroup43.Name = "group5"
        tablegroup43.ReportItem = Me.TextBox41
        tablegroup44.Name = "Group55"
        tablegroup44.ReportItem = Me.TextBox96
        tablegroup38.ChildGroups.Add(tablegroup39)
        tablegroup38.ChildGroups.Add(tablegroup40)
        tablegroup38.ChildGroups.Add(tablegroup41)
        tablegroup38.ChildGroups.Add(tablegroup42)
        tablegroup38.ChildGroups.Add(tablegroup43)
        tablegroup38.ChildGroups.Add(tablegroup44)
        tablegroup38.Name = "Group28"
        tablegroup38.ReportItem = Me.txtDisc6
        tablegroup46.Name = "Group22"
        tablegroup46.ReportItem = Me.TextBox7
        tablegroup47.Name = "Group33"
        tablegroup47.ReportItem = Me.TextBox28
        tablegroup48.Name = "Group35"
        tablegroup48.ReportItem = Me.TextBox39
        tablegroup49.Name = "Group37"
        tablegroup49.ReportItem = Me.TextBox51
        tablegroup50.Name = "group6"
        tablegroup50.ReportItem = Me.TextBox8
        tablegroup51.Name = "Group64"
        tablegroup51.ReportItem = Me.TextBox86
        tablegroup45.ChildGroups.Add(tablegroup46)
        tablegroup45.ChildGroups.Add(tablegroup47)
        tablegroup45.ChildGroups.Add(tablegroup48)
        tablegroup45.ChildGroups.Add(tablegroup49)
        tablegroup45.ChildGroups.Add(tablegroup50)
        tablegroup45.ChildGroups.Add(tablegroup51)
        tablegroup45.Name = "Group11"
        tablegroup45.ReportItem = Me.txtDisc7
        tablegroup52.Name = "Group63"
        tablegroup52.ReportItem = Me.TextBox241
        Me.Table1.ColumnGroups.Add(tablegroup1)
        Me.Table1.ColumnGroups.Add(tablegroup2)
        Me.Table1.ColumnGroups.Add(tablegroup3)
        Me.Table1.ColumnGroups.Add(tablegroup10)
        Me.Table1.ColumnGroups.Add(tablegroup17)
        Me.Table1.ColumnGroups.Add(tablegroup24)
        Me.Table1.ColumnGroups.Add(tablegroup31)
        Me.Table1.ColumnGroups.Add(tablegroup38)
        Me.Table1.ColumnGroups.Add(tablegroup45)
        Me.Table1.ColumnGroups.Add(tablegroup52)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox132, Me.TextBox131, Me.TextBox130, Me.TextBox126, Me.TextBox127, Me.TextBox128, Me.TextBox129, Me.TextBox125, Me.TextBox124, Me.TextBox123, Me.TextBox134, Me.TextBox122, Me.TextBox121, Me.TextBox119, Me.TextBox120, Me.TextBox118, Me.TextBox117, Me.TextBox115, Me.TextBox116, Me.TextBox114, Me.TextBox110, Me.TextBox113, Me.TextBox112, Me.TextBox111, Me.TextBox108, Me.TextBox106, Me.TextBox107, Me.TextBox109, Me.TextBox34, Me.TextBox56, Me.TextBox84, Me.TextBox254, Me.TextBox43, Me.TextBox87, Me.TextBox223, Me.TextBox162, Me.TextBox10, Me.TextBox14, Me.TextBox16, Me.TextBox18, Me.TextBox31, Me.TextBox9, Me.TextBox135, Me.TextBox136, Me.txtDisc1, Me.TextBox143, Me.TextBox137, Me.TextBox142, Me.TextBox145, Me.TextBox13, Me.TextBox44, Me.txtDisc2, Me.TextBox146, Me.TextBox148, Me.TextBox152, Me.TextBox154, Me.TextBox15, Me.TextBox82, Me.txtDisc3, Me.TextBox3, Me.TextBox24, Me.TextBox35, Me.TextBox45, Me.TextBox17, Me.TextBox85, Me.txtDisc4, Me.TextBox4, Me.TextBox25, Me.TextBox36, Me.TextBox46, Me.TextBox20, Me.TextBox255, Me.txtDisc5, Me.TextBox5, Me.TextBox26, Me.TextBox37, Me.TextBox47, Me.TextBox32, Me.TextBox55, Me.txtDisc6, Me.TextBox6, Me.TextBox27, Me.TextBox38, Me.TextBox50, Me.TextBox41, Me.TextBox96, Me.txtDisc7, Me.TextBox7, Me.TextBox28, Me.TextBox39, Me.TextBox51, Me.TextBox8, Me.TextBox86, Me.TextBox241})
        Me.Table1.KeepTogether = False
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table1.Name = "Table1"
        Me.Table1.NoDataStyle.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table1.NoDataStyle.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        tablegroup53.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tablegroup53.Name = "DetailGroup"
        Me.Table1.RowGroups.Add(tablegroup53)
        Me.Table1.RowHeadersPrintOnEveryPage = True
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699466705322266R), Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842R))
        Me.Table1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox57
        '
        Me.TextBox57.KeepTogether = False
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox57.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox57.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox57.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox57.Style.Color = System.Drawing.Color.Black
        Me.TextBox57.Style.Font.Bold = False
        Me.TextBox57.Style.Font.Name = "Arial"
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.Value = "= Fields.Num_Ordem"
        '
        'TextBox58
        '
        Me.TextBox58.KeepTogether = False
        Me.TextBox58.Multiline = False
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.109999656677246R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox58.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox58.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox58.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox58.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox58.Style.Color = System.Drawing.Color.Black
        Me.TextBox58.Style.Font.Bold = False
        Me.TextBox58.Style.Font.Name = "Arial"
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.Value = "= Fields.Nome"
        '
        'TextBox59
        '
        Me.TextBox59.KeepTogether = False
        Me.TextBox59.Multiline = False
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.45970427989959717R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox59.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox59.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox59.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox59.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox59.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox59.Style.Color = System.Drawing.Color.Black
        Me.TextBox59.Style.Font.Bold = False
        Me.TextBox59.Style.Font.Name = "Arial"
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox59.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox59.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.Value = "= Fields.FJ1"
        '
        'TextBox132
        '
        Me.TextBox132.KeepTogether = False
        Me.TextBox132.Multiline = False
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.45970427989959717R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox132.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox132.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox132.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox132.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox132.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox132.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox132.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox132.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox132.Style.Color = System.Drawing.Color.Black
        Me.TextBox132.Style.Font.Bold = False
        Me.TextBox132.Style.Font.Name = "Arial"
        Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox132.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox132.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox132.Value = "= Fields.FI1"
        '
        'TextBox131
        '
        Me.TextBox131.KeepTogether = False
        Me.TextBox131.Multiline = False
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.45970427989959717R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox131.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox131.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox131.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox131.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox131.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox131.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox131.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox131.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox131.Style.Color = System.Drawing.Color.Black
        Me.TextBox131.Style.Font.Bold = False
        Me.TextBox131.Style.Font.Name = "Arial"
        Me.TextBox131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox131.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox131.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox131.Value = "= Fields.FM1"
        '
        'TextBox130
        '
        Me.TextBox130.KeepTogether = False
        Me.TextBox130.Multiline = False
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.45970427989959717R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox130.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox130.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox130.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox130.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox130.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox130.Style.Color = System.Drawing.Color.Black
        Me.TextBox130.Style.Font.Bold = False
        Me.TextBox130.Style.Font.Name = "Arial"
        Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox130.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox130.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox130.Value = "= Fields.FD1"
        '
        'TextBox126
        '
        Me.TextBox126.KeepTogether = False
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.45970427989959717R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox126.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox126.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox126.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox126.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox126.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox126.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox126.Style.Color = System.Drawing.Color.Black
        Me.TextBox126.Style.Font.Bold = False
        Me.TextBox126.Style.Font.Name = "Arial"
        Me.TextBox126.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox126.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox126.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox126.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox126.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox126.Value = "= Fields.FJ2"
        '
        'TextBox127
        '
        Me.TextBox127.KeepTogether = False
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4597042500972748R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox127.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox127.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox127.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox127.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox127.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox127.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox127.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox127.Style.Color = System.Drawing.Color.Black
        Me.TextBox127.Style.Font.Bold = False
        Me.TextBox127.Style.Font.Name = "Arial"
        Me.TextBox127.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox127.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox127.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox127.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox127.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox127.Value = "= Fields.FI2"
        '
        'TextBox128
        '
        Me.TextBox128.KeepTogether = False
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.45970413088798523R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox128.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox128.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox128.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox128.Style.Color = System.Drawing.Color.Black
        Me.TextBox128.Style.Font.Bold = False
        Me.TextBox128.Style.Font.Name = "Arial"
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox128.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox128.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.Value = "= Fields.FM2"
        '
        'TextBox129
        '
        Me.TextBox129.KeepTogether = False
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.45970413088798523R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox129.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox129.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox129.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox129.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox129.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox129.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox129.Style.Color = System.Drawing.Color.Black
        Me.TextBox129.Style.Font.Bold = False
        Me.TextBox129.Style.Font.Name = "Arial"
        Me.TextBox129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox129.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox129.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox129.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox129.Value = "= Fields.FD2"
        '
        'TextBox125
        '
        Me.TextBox125.KeepTogether = False
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.45970413088798523R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox125.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox125.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox125.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox125.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox125.Style.Color = System.Drawing.Color.Black
        Me.TextBox125.Style.Font.Bold = False
        Me.TextBox125.Style.Font.Name = "Arial"
        Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox125.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox125.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox125.Value = "= Fields.FJ3"
        '
        'TextBox124
        '
        Me.TextBox124.KeepTogether = False
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.45970413088798523R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox124.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox124.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox124.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox124.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox124.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox124.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox124.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox124.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox124.Style.Color = System.Drawing.Color.Black
        Me.TextBox124.Style.Font.Bold = False
        Me.TextBox124.Style.Font.Name = "Arial"
        Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox124.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox124.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox124.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    End Sub
End Class
End Namespace
