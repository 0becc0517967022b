Namespace Relatorios.Alunos
Partial Public Class Subreport_EB030
    Inherits Telerik.Reporting.Report


    Private Sub InitializeComponentPart9()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        Dim TableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        '
        'TableGroup1
        '
        TableGroup1.Name = "Group17"
        TableGroup1.ReportItem = Me.TextBox179
        '
        'TableGroup2
        '
        TableGroup2.ReportItem = Me.TextBox95
        '
        'TableGroup3
        '
        TableGroup3.ReportItem = Me.TextBox96
        '
        'TableGroup4
        '
        TableGroup4.ReportItem = Me.TextBox108
        '
        'TableGroup5
        '
        TableGroup5.Name = "Group1"
        TableGroup5.ReportItem = Me.TextBox109
        '
        'TableGroup6
        '
        TableGroup6.Name = "Group3"
        TableGroup6.ReportItem = Me.TextBox110
        '
        'TableGroup7
        '
        TableGroup7.Name = "Group2"
        TableGroup7.ReportItem = Me.TextBox111
        '
        'TableGroup8
        '
        TableGroup8.Name = "Group4"
        TableGroup8.ReportItem = Me.TextBox112
        '
        'TableGroup9
        '
        TableGroup9.Name = "Group5"
        TableGroup9.ReportItem = Me.TextBox113
        '
        'TableGroup10
        '
        TableGroup10.Name = "Group7"
        TableGroup10.ReportItem = Me.TextBox114
        '
        'TableGroup11
        '
        TableGroup11.Name = "Group6"
        TableGroup11.ReportItem = Me.TextBox115
        '
        'TableGroup12
        '
        TableGroup12.Name = "Group8"
        TableGroup12.ReportItem = Me.TextBox116
        '
        'TableGroup13
        '
        TableGroup13.Name = "Group9"
        TableGroup13.ReportItem = Me.TextBox118
        '
        'TableGroup14
        '
        TableGroup14.Name = "Group10"
        TableGroup14.ReportItem = Me.TextBox120
        '
        'TableGroup15
        '
        TableGroup15.Name = "Group12"
        TableGroup15.ReportItem = Me.TextBox124
        '
        'TableGroup16
        '
        TableGroup16.Name = "Group11"
        TableGroup16.ReportItem = Me.TextBox122
        '
        'TableGroup17
        '
        TableGroup17.Name = "Group14"
        TableGroup17.ReportItem = Me.TextBox130
        '
        'TableGroup18
        '
        TableGroup18.Name = "Group15"
        TableGroup18.ReportItem = Me.TextBox62
        '
        'TableGroup19
        '
        TableGroup19.Name = "Group13"
        TableGroup19.ReportItem = Me.TextBox128
        '
        'TableGroup20
        '
        TableGroup20.Name = "Group16"
        TableGroup20.ReportItem = Me.TextBox156
        '
        'TableGroup21
        '
        TableGroup21.Name = "Group18"
        TableGroup21.ReportItem = Me.TextBox136
        '
        'TableGroup22
        '
        TableGroup22.Name = "Group19"
        TableGroup22.ReportItem = Me.TextBox140
        '
        'TableGroup23
        '
        TableGroup23.Name = "Group20"
        TableGroup23.ReportItem = Me.TextBox142
        '
        'tblTotais1a17
        '
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup1)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup2)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup3)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup4)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup5)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup6)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup7)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup8)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup9)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup10)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup11)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup12)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup13)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup14)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup15)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup16)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup17)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup18)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup19)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup20)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup21)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup22)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup23)
        Me.tblTotais1a17.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.TextBox81, Me.TextBox82, Me.TextBox83, Me.TextBox87, Me.TextBox88, Me.TextBox89, Me.TextBox94, Me.TextBox117, Me.TextBox119, Me.TextBox121, Me.TextBox123, Me.TextBox127, Me.TextBox129, Me.TextBox131, Me.TextBox155, Me.TextBox157, Me.TextBox180, Me.TextBox139, Me.TextBox141, Me.TextBox143, Me.TextBox179, Me.TextBox95, Me.TextBox96, Me.TextBox108, Me.TextBox109, Me.TextBox110, Me.TextBox111, Me.TextBox112, Me.TextBox113, Me.TextBox114, Me.TextBox115, Me.TextBox116, Me.TextBox118, Me.TextBox120, Me.TextBox124, Me.TextBox122, Me.TextBox130, Me.TextBox62, Me.TextBox128, Me.TextBox156, Me.TextBox136, Me.TextBox140, Me.TextBox142})
        Me.tblTotais1a17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.4002001285552979R))
        Me.tblTotais1a17.Name = "tblTotais1a17"
        TableGroup24.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup24.Name = "DetailGroup"
        Me.tblTotais1a17.RowGroups.Add(TableGroup24)
        Me.tblTotais1a17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.88999938964844R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.tblTotais1a17.Style.Color = System.Drawing.Color.Gray
        Me.tblTotais1a17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tblTotais1a17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox78
        '
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8644986152648926R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox79
        '
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.71899998188018799R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox80
        '
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox81
        '
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox82
        '
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox83
        '
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox87
        '
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox88
        '
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox89
        '
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox94
        '
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox117
        '
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox119
        '
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox121
        '
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox123
        '
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox127
        '
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox129
        '
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox131
        '
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox155
        '
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox157
        '
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox180
        '
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7214990854263306R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox139
        '
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox141
        '
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox143
        '
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1840000152587891R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'Table5
        '
        Me.Table5.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Notas"))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.950405120849609R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(58.909561157226562R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.1899981498718262R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000042915344238R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000042915344238R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000042915344238R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000042915344238R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000004768371582R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000004768371582R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000004768371582R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000042915344238R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000042915344238R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000042915344238R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000042915344238R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000042915344238R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000004768371582R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000004768371582R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000028610229492R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000028610229492R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.579173088073731R)))
        Me.Table5.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.0R)))
        Me.Table5.Body.SetCellContent(0, 1, Me.TextBox181)
        Me.Table5.Body.SetCellContent(0, 2, Me.TextBox182)
        Me.Table5.Body.SetCellContent(0, 3, Me.TextBox183)
        Me.Table5.Body.SetCellContent(0, 4, Me.TextBox184)
        Me.Table5.Body.SetCellContent(0, 6, Me.TextBox185)
        Me.Table5.Body.SetCellContent(0, 5, Me.TextBox186)
        Me.Table5.Body.SetCellContent(0, 7, Me.TextBox187)
        Me.Table5.Body.SetCellContent(0, 8, Me.TextBox188)
        Me.Table5.Body.SetCellContent(0, 10, Me.TextBox189)
        Me.Table5.Body.SetCellContent(0, 9, Me.TextBox190)
        Me.Table5.Body.SetCellContent(0, 11, Me.TextBox191)
        Me.Table5.Body.SetCellContent(0, 12, Me.TextBox192)
        Me.Table5.Body.SetCellContent(0, 13, Me.TextBox193)
        Me.Table5.Body.SetCellContent(0, 15, Me.TextBox194)
        Me.Table5.Body.SetCellContent(0, 14, Me.TextBox195)
        Me.Table5.Body.SetCellContent(0, 0, Me.TextBox200)
        Me.Table5.Body.SetCellContent(0, 16, Me.TextBox145)
        Me.Table5.Body.SetCellContent(0, 17, Me.TextBox147)
        Me.Table5.Body.SetCellContent(0, 18, Me.TextBox149)
        Me.Table5.Body.SetCellContent(0, 19, Me.TextBox151)
        Me.Table5.Body.SetCellContent(0, 20, Me.TextBox153)
        Me.Table5.Body.SetCellContent(0, 21, Me.TextBox158)
        Me.Table5.Body.SetCellContent(0, 22, Me.TextBox160)
        '
        'TableGroup25
        '
        TableGroup25.Name = "Group17"
        TableGroup25.ReportItem = Me.TextBox201
        '
        'TableGroup26
        '
        TableGroup26.ReportItem = Me.TextBox202
        '
        'TableGroup27
        '
        TableGroup27.ReportItem = Me.TextBox203
        '
        'TableGroup28
        '
        TableGroup28.ReportItem = Me.TextBox221
        '
        'TableGroup29
        '
        TableGroup29.Name = "Group1"
        TableGroup29.ReportItem = Me.TextBox204
        '
        'TableGroup30
        '
        TableGroup30.Name = "Group3"
        TableGroup30.ReportItem = Me.TextBox206
        '
        'TableGroup31
        '
        TableGroup31.Name = "Group2"
        TableGroup31.ReportItem = Me.TextBox207
        '
        'TableGroup32
        '
        TableGroup32.Name = "Group4"
        TableGroup32.ReportItem = Me.TextBox208
        '
        'TableGroup33
        '
        TableGroup33.Name = "Group5"
        TableGroup33.ReportItem = Me.TextBox209
        '
        'TableGroup34
        '
        TableGroup34.Name = "Group7"
        TableGroup34.ReportItem = Me.TextBox210
        '
        'TableGroup35
        '
        TableGroup35.Name = "Group6"
        TableGroup35.ReportItem = Me.TextBox211
        '
        'TableGroup36
        '
        TableGroup36.Name = "Group8"
        TableGroup36.ReportItem = Me.TextBox212
        '
        'TableGroup37
        '
        TableGroup37.Name = "Group9"
        TableGroup37.ReportItem = Me.TextBox213
        '
        'TableGroup38
        '
        TableGroup38.Name = "Group10"
        TableGroup38.ReportItem = Me.TextBox214
        '
        'TableGroup39
        '
        TableGroup39.Name = "Group12"
        TableGroup39.ReportItem = Me.TextBox215
        '
        'TableGroup40
        '
        TableGroup40.Name = "Group11"
        TableGroup40.ReportItem = Me.TextBox216
        '
        'TableGroup41
        '
        TableGroup41.Name = "Group13"
        TableGroup41.ReportItem = Me.TextBox144
        '
        'TableGroup42
        '
        TableGroup42.Name = "Group14"
        TableGroup42.ReportItem = Me.TextBox146
        '
        'TableGroup43
        '
        TableGroup43.Name = "Group15"
        TableGroup43.ReportItem = Me.TextBox148
        '
        'TableGroup44
        '
        TableGroup44.Name = "Group16"
        TableGroup44.ReportItem = Me.TextBox150
        '
        'TableGroup45
        '
        TableGroup45.Name = "Group18"
        TableGroup45.ReportItem = Me.TextBox152
        '
        'TableGroup46
        '
        TableGroup46.Name = "Group19"
        TableGroup46.ReportItem = Me.TextBox154
        '
        'TableGroup47
        '
        TableGroup47.Name = "Group20"
        TableGroup47.ReportItem = Me.TextBox159
        '
        'Table5
        '
        Me.Table5.ColumnGroups.Add(TableGroup25)
        Me.Table5.ColumnGroups.Add(TableGroup26)
        Me.Table5.ColumnGroups.Add(TableGroup27)
        Me.Table5.ColumnGroups.Add(TableGroup28)
        Me.Table5.ColumnGroups.Add(TableGroup29)
        Me.Table5.ColumnGroups.Add(TableGroup30)
        Me.Table5.ColumnGroups.Add(TableGroup31)
        Me.Table5.ColumnGroups.Add(TableGroup32)
        Me.Table5.ColumnGroups.Add(TableGroup33)
        Me.Table5.ColumnGroups.Add(TableGroup34)
        Me.Table5.ColumnGroups.Add(TableGroup35)
        Me.Table5.ColumnGroups.Add(TableGroup36)
        Me.Table5.ColumnGroups.Add(TableGroup37)
        Me.Table5.ColumnGroups.Add(TableGroup38)
        Me.Table5.ColumnGroups.Add(TableGroup39)
        Me.Table5.ColumnGroups.Add(TableGroup40)
        Me.Table5.ColumnGroups.Add(TableGroup41)
        Me.Table5.ColumnGroups.Add(TableGroup42)
        Me.Table5.ColumnGroups.Add(TableGroup43)
        Me.Table5.ColumnGroups.Add(TableGroup44)
        Me.Table5.ColumnGroups.Add(TableGroup45)
        Me.Table5.ColumnGroups.Add(TableGroup46)
        Me.Table5.ColumnGroups.Add(TableGroup47)
        Me.Table5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox181, Me.TextBox182, Me.TextBox183, Me.TextBox184, Me.TextBox185, Me.TextBox186, Me.TextBox187, Me.TextBox188, Me.TextBox189, Me.TextBox190, Me.TextBox191, Me.TextBox192, Me.TextBox193, Me.TextBox194, Me.TextBox195, Me.TextBox200, Me.TextBox145, Me.TextBox147, Me.TextBox149, Me.TextBox151, Me.TextBox153, Me.TextBox158, Me.TextBox160, Me.TextBox201, Me.TextBox202, Me.TextBox203, Me.TextBox221, Me.TextBox204, Me.TextBox206, Me.TextBox207, Me.TextBox208, Me.TextBox209, Me.TextBox210, Me.TextBox211, Me.TextBox212, Me.TextBox213, Me.TextBox214, Me.TextBox215, Me.TextBox216, Me.TextBox144, Me.TextBox146, Me.TextBox148, Me.TextBox150, Me.TextBox152, Me.TextBox154, Me.TextBox159})
        Me.Table5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.4601986408233643R))
        Me.Table5.Name = "Table5"
        TableGroup48.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup48.Name = "DetailGroup"
        Me.Table5.RowGroups.Add(TableGroup48)
        Me.Table5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.62911987304688R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.Table5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.Table5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table5.Style.Color = System.Drawing.Color.Gray
        Me.Table5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.Table5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Table5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox181
        '
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8909525871276855R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox182
        '
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.71899998188018799R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox183
        '
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox184
        '
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox185
        '
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox186
        '
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox187
        '
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox188
        '
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox189
        '
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox190
        '
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox191
        '
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox192
        '
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox193
        '
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox194
        '
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox195
        '
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox200
        '
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6950397491455078R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox145
        '
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox147
        '
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox149
        '
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox151
        '
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox153
        '
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox158
        '
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox160
        '
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1579166650772095R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.1999999284744263R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTextBox40})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'txtTextBox40
        '
        Me.txtTextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTextBox40.Name = "txtTextBox40"
        Me.txtTextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.74000000953674316R))
        Me.txtTextBox40.Style.Font.Bold = True
        Me.txtTextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtTextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTextBox40.Value = "Relação da turma com disciplinas"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.92770099639892578R)
        Me.PageFooterSection1.Name = "PageFooterSection1"
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.80000007152557373R)
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        Me.PageHeaderSection1.PrintOnFirstPage = False
        '
        'RelatorioEB030
        '
        Me.DataSource = Me.ObjectDataSource1
        Group1.GroupFooter = Me.FooterDisciplinas35a51
        Group1.GroupHeader = Me.HeaderDisciplinas35a51
        Group1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Group1.Name = "Disciplinas35a51"
        Group2.GroupFooter = Me.FooterDisciplinas18a34
        Group2.GroupHeader = Me.HeaderDisciplinas18a34
        Group2.Name = "Disciplinas18a34"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HeaderDisciplinas35a51, Me.FooterDisciplinas35a51, Me.HeaderDisciplinas18a34, Me.FooterDisciplinas18a34, Me.detail, Me.ReportHeaderSection1, Me.PageFooterSection1, Me.PageHeaderSection1})
        Me.Name = "RelatorioEB030"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
