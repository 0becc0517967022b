Partial Public Class P16
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart8()
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup66 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup68 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup69 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup72 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup73 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'tableGroup9
        '
        tableGroup9.Name = "tableGroup"
        tableGroup9.ReportItem = Me.TextBox7
        '
        'tableGroup10
        '
        tableGroup10.Name = "group1"
        tableGroup10.ReportItem = Me.TextBox3
        '
        'tableGroup11
        '
        tableGroup11.Name = "group2"
        tableGroup11.ReportItem = Me.TextBox5
        '
        'tableGroup12
        '
        tableGroup12.Name = "group4"
        tableGroup12.ReportItem = Me.TextBox11
        '
        'tableGroup13
        '
        tableGroup13.ChildGroups.Add(tableGroup10)
        tableGroup13.ChildGroups.Add(tableGroup11)
        tableGroup13.ChildGroups.Add(tableGroup12)
        tableGroup13.Name = "tableGroup1"
        tableGroup13.ReportItem = Me.txtDisc1
        '
        'tableGroup14
        '
        tableGroup14.Name = "group5"
        tableGroup14.ReportItem = Me.TextBox1
        '
        'tableGroup15
        '
        tableGroup15.Name = "group7"
        tableGroup15.ReportItem = Me.TextBox10
        '
        'tableGroup16
        '
        tableGroup16.Name = "group9"
        tableGroup16.ReportItem = Me.TextBox15
        '
        'tableGroup17
        '
        tableGroup17.ChildGroups.Add(tableGroup14)
        tableGroup17.ChildGroups.Add(tableGroup15)
        tableGroup17.ChildGroups.Add(tableGroup16)
        tableGroup17.Name = "group3"
        tableGroup17.ReportItem = Me.txtDisc2
        '
        'tableGroup18
        '
        tableGroup18.Name = "group8"
        tableGroup18.ReportItem = Me.TextBox18
        '
        'tableGroup19
        '
        tableGroup19.Name = "group11"
        tableGroup19.ReportItem = Me.TextBox17
        '
        'tableGroup20
        '
        tableGroup20.Name = "group13"
        tableGroup20.ReportItem = Me.TextBox22
        '
        'tableGroup21
        '
        tableGroup21.ChildGroups.Add(tableGroup18)
        tableGroup21.ChildGroups.Add(tableGroup19)
        tableGroup21.ChildGroups.Add(tableGroup20)
        tableGroup21.Name = "group6"
        tableGroup21.ReportItem = Me.txtDisc3
        '
        'tableGroup22
        '
        tableGroup22.Name = "group12"
        tableGroup22.ReportItem = Me.TextBox25
        '
        'tableGroup23
        '
        tableGroup23.Name = "group15"
        tableGroup23.ReportItem = Me.TextBox108
        '
        'tableGroup24
        '
        tableGroup24.Name = "group17"
        tableGroup24.ReportItem = Me.TextBox112
        '
        'tableGroup25
        '
        tableGroup25.ChildGroups.Add(tableGroup22)
        tableGroup25.ChildGroups.Add(tableGroup23)
        tableGroup25.ChildGroups.Add(tableGroup24)
        tableGroup25.Name = "group10"
        tableGroup25.ReportItem = Me.txtDisc4
        '
        'tableGroup26
        '
        tableGroup26.Name = "group16"
        tableGroup26.ReportItem = Me.TextBox24
        '
        'tableGroup27
        '
        tableGroup27.Name = "group19"
        tableGroup27.ReportItem = Me.TextBox29
        '
        'tableGroup28
        '
        tableGroup28.Name = "group21"
        tableGroup28.ReportItem = Me.TextBox32
        '
        'tableGroup29
        '
        tableGroup29.ChildGroups.Add(tableGroup26)
        tableGroup29.ChildGroups.Add(tableGroup27)
        tableGroup29.ChildGroups.Add(tableGroup28)
        tableGroup29.Name = "group14"
        tableGroup29.ReportItem = Me.txtDisc5
        '
        'tableGroup30
        '
        tableGroup30.Name = "group20"
        tableGroup30.ReportItem = Me.TextBox31
        '
        'tableGroup31
        '
        tableGroup31.Name = "group23"
        tableGroup31.ReportItem = Me.TextBox36
        '
        'tableGroup32
        '
        tableGroup32.Name = "group25"
        tableGroup32.ReportItem = Me.TextBox39
        '
        'tableGroup33
        '
        tableGroup33.ChildGroups.Add(tableGroup30)
        tableGroup33.ChildGroups.Add(tableGroup31)
        tableGroup33.ChildGroups.Add(tableGroup32)
        tableGroup33.Name = "group18"
        tableGroup33.ReportItem = Me.txtDisc6
        '
        'tableGroup34
        '
        tableGroup34.Name = "group24"
        tableGroup34.ReportItem = Me.TextBox38
        '
        'tableGroup35
        '
        tableGroup35.Name = "group27"
        tableGroup35.ReportItem = Me.TextBox43
        '
        'tableGroup36
        '
        tableGroup36.Name = "group29"
        tableGroup36.ReportItem = Me.TextBox46
        '
        'tableGroup37
        '
        tableGroup37.ChildGroups.Add(tableGroup34)
        tableGroup37.ChildGroups.Add(tableGroup35)
        tableGroup37.ChildGroups.Add(tableGroup36)
        tableGroup37.Name = "group22"
        tableGroup37.ReportItem = Me.txtDisc7
        '
        'tableGroup38
        '
        tableGroup38.Name = "group28"
        tableGroup38.ReportItem = Me.TextBox45
        '
        'tableGroup39
        '
        tableGroup39.Name = "group31"
        tableGroup39.ReportItem = Me.TextBox50
        '
        'tableGroup40
        '
        tableGroup40.Name = "group33"
        tableGroup40.ReportItem = Me.TextBox53
        '
        'tableGroup41
        '
        tableGroup41.ChildGroups.Add(tableGroup38)
        tableGroup41.ChildGroups.Add(tableGroup39)
        tableGroup41.ChildGroups.Add(tableGroup40)
        tableGroup41.Name = "group26"
        tableGroup41.ReportItem = Me.txtDisc8
        '
        'tableGroup42
        '
        tableGroup42.Name = "group32"
        tableGroup42.ReportItem = Me.TextBox52
        '
        'tableGroup43
        '
        tableGroup43.Name = "group35"
        tableGroup43.ReportItem = Me.TextBox57
        '
        'tableGroup44
        '
        tableGroup44.Name = "group37"
        tableGroup44.ReportItem = Me.TextBox60
        '
        'tableGroup45
        '
        tableGroup45.ChildGroups.Add(tableGroup42)
        tableGroup45.ChildGroups.Add(tableGroup43)
        tableGroup45.ChildGroups.Add(tableGroup44)
        tableGroup45.Name = "group30"
        tableGroup45.ReportItem = Me.txtDisc9
        '
        'tableGroup46
        '
        tableGroup46.Name = "group36"
        tableGroup46.ReportItem = Me.TextBox59
        '
        'tableGroup47
        '
        tableGroup47.Name = "group39"
        tableGroup47.ReportItem = Me.TextBox64
        '
        'tableGroup48
        '
        tableGroup48.Name = "group41"
        tableGroup48.ReportItem = Me.TextBox67
        '
        'tableGroup49
        '
        tableGroup49.ChildGroups.Add(tableGroup46)
        tableGroup49.ChildGroups.Add(tableGroup47)
        tableGroup49.ChildGroups.Add(tableGroup48)
        tableGroup49.Name = "group34"
        tableGroup49.ReportItem = Me.txtDisc10
        '
        'tableGroup50
        '
        tableGroup50.Name = "group43"
        tableGroup50.ReportItem = Me.TextBox66
        '
        'tableGroup51
        '
        tableGroup51.Name = "group40"
        tableGroup51.ReportItem = Me.TextBox71
        '
        'tableGroup52
        '
        tableGroup52.Name = "group45"
        tableGroup52.ReportItem = Me.TextBox74
        '
        'tableGroup53
        '
        tableGroup53.ChildGroups.Add(tableGroup50)
        tableGroup53.ChildGroups.Add(tableGroup51)
        tableGroup53.ChildGroups.Add(tableGroup52)
        tableGroup53.Name = "group42"
        tableGroup53.ReportItem = Me.txtDisc11
        '
        'tableGroup54
        '
        tableGroup54.Name = "group44"
        tableGroup54.ReportItem = Me.TextBox77
        '
        'tableGroup55
        '
        tableGroup55.Name = "group47"
        tableGroup55.ReportItem = Me.TextBox73
        '
        'tableGroup56
        '
        tableGroup56.Name = "group49"
        tableGroup56.ReportItem = Me.TextBox81
        '
        'tableGroup57
        '
        tableGroup57.ChildGroups.Add(tableGroup54)
        tableGroup57.ChildGroups.Add(tableGroup55)
        tableGroup57.ChildGroups.Add(tableGroup56)
        tableGroup57.Name = "group38"
        tableGroup57.ReportItem = Me.txtDisc12
        '
        'tableGroup58
        '
        tableGroup58.Name = "group48"
        tableGroup58.ReportItem = Me.TextBox80
        '
        'tableGroup59
        '
        tableGroup59.Name = "group51"
        tableGroup59.ReportItem = Me.TextBox85
        '
        'tableGroup60
        '
        tableGroup60.Name = "group53"
        tableGroup60.ReportItem = Me.TextBox88
        '
        'tableGroup61
        '
        tableGroup61.ChildGroups.Add(tableGroup58)
        tableGroup61.ChildGroups.Add(tableGroup59)
        tableGroup61.ChildGroups.Add(tableGroup60)
        tableGroup61.Name = "group46"
        tableGroup61.ReportItem = Me.txtDisc13
        '
        'tableGroup62
        '
        tableGroup62.Name = "group52"
        tableGroup62.ReportItem = Me.TextBox87
        '
        'tableGroup63
        '
        tableGroup63.Name = "group55"
        tableGroup63.ReportItem = Me.TextBox92
        '
        'tableGroup64
        '
        tableGroup64.Name = "group57"
        tableGroup64.ReportItem = Me.TextBox95
        '
        'tableGroup65
        '
        tableGroup65.ChildGroups.Add(tableGroup62)
        tableGroup65.ChildGroups.Add(tableGroup63)
        tableGroup65.ChildGroups.Add(tableGroup64)
        tableGroup65.Name = "group50"
        tableGroup65.ReportItem = Me.txtDisc14
        '
        'tableGroup66
        '
        tableGroup66.Name = "group56"
        tableGroup66.ReportItem = Me.TextBox94
        '
        'tableGroup67
        '
        tableGroup67.Name = "group59"
        tableGroup67.ReportItem = Me.TextBox99
        '
        'tableGroup68
        '
        tableGroup68.Name = "group61"
        tableGroup68.ReportItem = Me.TextBox102
        '
        'tableGroup69
        '
        tableGroup69.ChildGroups.Add(tableGroup66)
        tableGroup69.ChildGroups.Add(tableGroup67)
        tableGroup69.ChildGroups.Add(tableGroup68)
        tableGroup69.Name = "group54"
        tableGroup69.ReportItem = Me.txtDisc15
        '
        'tableGroup70
        '
        tableGroup70.Name = "group60"
        tableGroup70.ReportItem = Me.TextBox101
        '
        'tableGroup71
        '
        tableGroup71.Name = "group63"
        tableGroup71.ReportItem = Me.TextBox106
        '
        'tableGroup72
        '
        tableGroup72.ChildGroups.Add(tableGroup70)
        tableGroup72.ChildGroups.Add(tableGroup71)
        tableGroup72.Name = "group58"
        tableGroup72.ReportItem = Me.Total
        '
        'Table1
        '
        Me.Table1.ColumnGroups.Add(tableGroup9)
        Me.Table1.ColumnGroups.Add(tableGroup13)
        Me.Table1.ColumnGroups.Add(tableGroup17)
        Me.Table1.ColumnGroups.Add(tableGroup21)
        Me.Table1.ColumnGroups.Add(tableGroup25)
        Me.Table1.ColumnGroups.Add(tableGroup29)
        Me.Table1.ColumnGroups.Add(tableGroup33)
        Me.Table1.ColumnGroups.Add(tableGroup37)
        Me.Table1.ColumnGroups.Add(tableGroup41)
        Me.Table1.ColumnGroups.Add(tableGroup45)
        Me.Table1.ColumnGroups.Add(tableGroup49)
        Me.Table1.ColumnGroups.Add(tableGroup53)
        Me.Table1.ColumnGroups.Add(tableGroup57)
        Me.Table1.ColumnGroups.Add(tableGroup61)
        Me.Table1.ColumnGroups.Add(tableGroup65)
        Me.Table1.ColumnGroups.Add(tableGroup69)
        Me.Table1.ColumnGroups.Add(tableGroup72)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox4, Me.TextBox105, Me.TextBox6, Me.TextBox12, Me.TextBox13, Me.TextBox20, Me.TextBox27, Me.TextBox34, Me.TextBox41, Me.TextBox48, Me.TextBox55, Me.TextBox62, Me.TextBox69, Me.TextBox86, Me.TextBox83, Me.TextBox90, Me.TextBox97, Me.TextBox104, Me.TextBox111, Me.TextBox16, Me.TextBox23, Me.TextBox40, Me.TextBox37, Me.TextBox44, Me.TextBox51, Me.TextBox58, Me.TextBox65, Me.TextBox72, Me.TextBox79, Me.TextBox78, Me.TextBox93, Me.TextBox100, Me.TextBox107, Me.TextBox114, Me.TextBox19, Me.TextBox26, Me.TextBox33, Me.TextBox30, Me.TextBox47, Me.TextBox54, Me.TextBox61, Me.TextBox68, Me.TextBox75, Me.TextBox82, Me.TextBox89, Me.TextBox96, Me.TextBox103, Me.TextBox7, Me.txtDisc1, Me.TextBox3, Me.TextBox5, Me.TextBox11, Me.txtDisc2, Me.TextBox1, Me.TextBox10, Me.TextBox15, Me.txtDisc3, Me.TextBox18, Me.TextBox17, Me.TextBox22, Me.txtDisc4, Me.TextBox25, Me.TextBox108, Me.TextBox112, Me.txtDisc5, Me.TextBox24, Me.TextBox29, Me.TextBox32, Me.txtDisc6, Me.TextBox31, Me.TextBox36, Me.TextBox39, Me.txtDisc7, Me.TextBox38, Me.TextBox43, Me.TextBox46, Me.txtDisc8, Me.TextBox45, Me.TextBox50, Me.TextBox53, Me.txtDisc9, Me.TextBox52, Me.TextBox57, Me.TextBox60, Me.txtDisc10, Me.TextBox59, Me.TextBox64, Me.TextBox67, Me.txtDisc11, Me.TextBox66, Me.TextBox71, Me.TextBox74, Me.txtDisc12, Me.TextBox77, Me.TextBox73, Me.TextBox81, Me.txtDisc13, Me.TextBox80, Me.TextBox85, Me.TextBox88, Me.txtDisc14, Me.TextBox87, Me.TextBox92, Me.TextBox95, Me.txtDisc15, Me.TextBox94, Me.TextBox99, Me.TextBox102, Me.Total, Me.TextBox101, Me.TextBox106})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00009992122068069875R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Table1.Name = "Table1"
        tableGroup73.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup73.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(tableGroup73)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.665235519409181R), Telerik.Reporting.Drawing.Unit.Cm(1.6000000238418579R))
        Me.Table1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
    End Sub
End Class
