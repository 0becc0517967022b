Namespace Relatorios.Alunos
Partial Class EB030
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart10()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        Dim TableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup66 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup68 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup69 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup72 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup73 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup74 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup75 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup76 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup77 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup81 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup82 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup83 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup84 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup85 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup86 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim DetailTableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TableGroup1
        '
        TableGroup1.Name = "Group17"
        TableGroup1.ReportItem = Me.TextBox179
        '
        'TableGroup31
        '
        TableGroup31.ReportItem = Me.TextBox95
        '
        'TableGroup32
        '
        TableGroup32.ReportItem = Me.TextBox96
        '
        'TableGroup33
        '
        TableGroup33.ReportItem = Me.TextBox108
        '
        'TableGroup34
        '
        TableGroup34.Name = "Group1"
        TableGroup34.ReportItem = Me.TextBox109
        '
        'TableGroup35
        '
        TableGroup35.Name = "Group3"
        TableGroup35.ReportItem = Me.TextBox110
        '
        'TableGroup36
        '
        TableGroup36.Name = "Group2"
        TableGroup36.ReportItem = Me.TextBox111
        '
        'TableGroup37
        '
        TableGroup37.Name = "Group4"
        TableGroup37.ReportItem = Me.TextBox112
        '
        'TableGroup38
        '
        TableGroup38.Name = "Group5"
        TableGroup38.ReportItem = Me.TextBox113
        '
        'TableGroup39
        '
        TableGroup39.Name = "Group7"
        TableGroup39.ReportItem = Me.TextBox114
        '
        'TableGroup40
        '
        TableGroup40.Name = "Group6"
        TableGroup40.ReportItem = Me.TextBox115
        '
        'TableGroup41
        '
        TableGroup41.Name = "Group8"
        TableGroup41.ReportItem = Me.TextBox116
        '
        'TableGroup42
        '
        TableGroup42.Name = "Group9"
        TableGroup42.ReportItem = Me.TextBox118
        '
        'TableGroup43
        '
        TableGroup43.Name = "Group10"
        TableGroup43.ReportItem = Me.TextBox120
        '
        'TableGroup44
        '
        TableGroup44.Name = "Group12"
        TableGroup44.ReportItem = Me.TextBox124
        '
        'TableGroup45
        '
        TableGroup45.Name = "Group11"
        TableGroup45.ReportItem = Me.TextBox122
        '
        'TableGroup46
        '
        TableGroup46.Name = "Group14"
        TableGroup46.ReportItem = Me.TextBox130
        '
        'TableGroup47
        '
        TableGroup47.Name = "Group15"
        TableGroup47.ReportItem = Me.TextBox62
        '
        'TableGroup48
        '
        TableGroup48.Name = "Group13"
        TableGroup48.ReportItem = Me.TextBox128
        '
        'TableGroup49
        '
        TableGroup49.Name = "Group16"
        TableGroup49.ReportItem = Me.TextBox156
        '
        'TableGroup50
        '
        TableGroup50.Name = "Group18"
        TableGroup50.ReportItem = Me.TextBox136
        '
        'TableGroup51
        '
        TableGroup51.Name = "Group19"
        TableGroup51.ReportItem = Me.TextBox140
        '
        'TableGroup52
        '
        TableGroup52.Name = "Group20"
        TableGroup52.ReportItem = Me.TextBox142
        '
        'tblTotais1a17
        '
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup1)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup31)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup32)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup33)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup34)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup35)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup36)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup37)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup38)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup39)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup40)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup41)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup42)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup43)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup44)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup45)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup46)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup47)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup48)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup49)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup50)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup51)
        Me.tblTotais1a17.ColumnGroups.Add(TableGroup52)
        Me.tblTotais1a17.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.TextBox81, Me.TextBox82, Me.TextBox83, Me.TextBox87, Me.TextBox88, Me.TextBox89, Me.TextBox94, Me.TextBox117, Me.TextBox119, Me.TextBox121, Me.TextBox123, Me.TextBox127, Me.TextBox129, Me.TextBox131, Me.TextBox155, Me.TextBox157, Me.TextBox180, Me.TextBox139, Me.TextBox141, Me.TextBox143, Me.TextBox179, Me.TextBox95, Me.TextBox96, Me.TextBox108, Me.TextBox109, Me.TextBox110, Me.TextBox111, Me.TextBox112, Me.TextBox113, Me.TextBox114, Me.TextBox115, Me.TextBox116, Me.TextBox118, Me.TextBox120, Me.TextBox124, Me.TextBox122, Me.TextBox130, Me.TextBox62, Me.TextBox128, Me.TextBox156, Me.TextBox136, Me.TextBox140, Me.TextBox142})
        Me.tblTotais1a17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(2.4002001285552979R))
        Me.tblTotais1a17.Name = "tblTotais1a17"
        '
        'DetailTableGroup1
        '
        DetailTableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        DetailTableGroup1.Name = "DetailGroup"
        Me.tblTotais1a17.RowGroups.Add(DetailTableGroup1)
        Me.tblTotais1a17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.88999938964844R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.tblTotais1a17.Style.Color = System.Drawing.Color.Gray
        Me.tblTotais1a17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tblTotais1a17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox78
        '
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8644986152648926R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'TextBox79
        '
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.71899998188018799R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'TextBox80
        '
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'TextBox81
        '
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'TextBox82
        '
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'TextBox83
        '
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'TextBox87
        '
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'TextBox88
        '
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'TextBox89
        '
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'TextBox94
        '
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'TextBox117
        '
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'TextBox119
        '
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'TextBox121
        '
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'TextBox123
        '
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'TextBox127
        '
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'TextBox129
        '
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'TextBox131
        '
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'TextBox155
        '
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'TextBox157
        '
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'TextBox180
        '
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7214990854263306R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'TextBox139
        '
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'TextBox141
        '
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'TextBox143
        '
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.184000015258789R), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.3277013301849365R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox56, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtEmailEscola, Me.txtIDRelatorio, Me.txtMoradaEscola, Me.TextBox66, Me.TextBox164, Me.TextBox65})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.4699980616569519R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.989381790161133R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox56.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.00040054321289R), Telerik.Reporting.Drawing.Unit.Cm(0.76604092121124268R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9891824722290039R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.000402450561523R), Telerik.Reporting.Drawing.Unit.Cm(1.2687492370605469R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.998140811920166R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.4985418319702148R), Telerik.Reporting.Drawing.Unit.Cm(1.7924995422363281R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.7660416960716248R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Bold = False
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.Value = ""
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0002002716064453R), Telerik.Reporting.Drawing.Unit.Cm(0.7660416960716248R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMoradaEscola.Value = ""
        '
        'TextBox66
        '
        Me.TextBox66.Format = "{0:d}"
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(1.792499303817749R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4810495376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.TextBox66.Style.Color = System.Drawing.Color.Gray
        Me.TextBox66.Style.Font.Bold = False
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "Impresso em:"
        '
        'TextBox164
        '
        Me.TextBox164.Format = "{0:d}"
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4812498092651367R), Telerik.Reporting.Drawing.Unit.Cm(1.792499303817749R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.71875R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.TextBox164.Style.Color = System.Drawing.Color.Gray
        Me.TextBox164.Style.Font.Bold = False
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "= Now()"
        '
        'TextBox65
        '
        Me.TextBox65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.989381790161133R), Telerik.Reporting.Drawing.Unit.Cm(0.4379141628742218R))
        Me.TextBox65.Style.Color = System.Drawing.Color.Black
        Me.TextBox65.Style.Font.Bold = False
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox65.Value = "Legenda: X - Matriculado; TR - Transferência; AM - Anulou matricula; EF - Excluíd" & _
            "o por faltas; AE - Admitido a exame; MT - Mudou de turma ; NF - Não frequenta"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.299999713897705R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.txtAnoLetivoAnoTurma, Me.txtEscola, Me.TextBox27, Me.txtTituloDocente, Me.txtDT, Me.txtCicloEnsinoDL})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.3000011444091797R), Telerik.Reporting.Drawing.Unit.Cm(5.0465263967680585E-08R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.699798583984375R), Telerik.Reporting.Drawing.Unit.Cm(0.61520910263061523R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox2.Style.Color = System.Drawing.Color.White
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "RELAÇÃO DE TURMA"
        '
        'txtAnoLetivoAnoTurma
        '
        Me.txtAnoLetivoAnoTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.609166145324707R), Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R))
        Me.txtAnoLetivoAnoTurma.Name = "txtAnoLetivoAnoTurma"
        Me.txtAnoLetivoAnoTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3906326293945313R), Telerik.Reporting.Drawing.Unit.Cm(1.200000524520874R))
        Me.txtAnoLetivoAnoTurma.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoLetivoAnoTurma.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoLetivoAnoTurma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoLetivoAnoTurma.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoLetivoAnoTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtAnoLetivoAnoTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoLetivoAnoTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivoAnoTurma.Value = ""
        '
        'txtEscola
        '
        Me.txtEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5002005100250244R), Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R))
        Me.txtEscola.Name = "txtEscola"
        Me.txtEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.801471710205078R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtEscola.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtEscola.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtEscola.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEscola.Style.Color = System.Drawing.Color.Black
        Me.txtEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscola.Value = ""
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox27.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.Color = System.Drawing.Color.White
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "Escola"
        '
        'txtTituloDocente
        '
        Me.txtTituloDocente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(1.5000008344650269R))
        Me.txtTituloDocente.Name = "txtTituloDocente"
        Me.txtTituloDocente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtTituloDocente.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtTituloDocente.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTituloDocente.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloDocente.Style.Color = System.Drawing.Color.White
        Me.txtTituloDocente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTituloDocente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloDocente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloDocente.Value = ""
        '
        'txtDT
        '
        Me.txtDT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5002005100250244R), Telerik.Reporting.Drawing.Unit.Cm(1.5000008344650269R))
        Me.txtDT.Name = "txtDT"
        Me.txtDT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.788354873657227R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtDT.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDT.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDT.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDT.Style.Color = System.Drawing.Color.Black
        Me.txtDT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtDT.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDT.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDT.Value = ""
        '
        'txtCicloEnsinoDL
        '
        Me.txtCicloEnsinoDL.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit.Cm(5.0465263967680585E-08R))
        Me.txtCicloEnsinoDL.Name = "txtCicloEnsinoDL"
        Me.txtCicloEnsinoDL.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.2733421325683594R), Telerik.Reporting.Drawing.Unit.Cm(0.61520916223526R))
        Me.txtCicloEnsinoDL.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtCicloEnsinoDL.Style.Color = System.Drawing.Color.White
        Me.txtCicloEnsinoDL.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCicloEnsinoDL.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCicloEnsinoDL.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCicloEnsinoDL.Value = ""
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
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.57917308807373R)))
        Me.Table5.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.0!)))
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
        'TableGroup63
        '
        TableGroup63.Name = "Group17"
        TableGroup63.ReportItem = Me.TextBox201
        '
        'TableGroup64
        '
        TableGroup64.ReportItem = Me.TextBox202
        '
        'TableGroup65
        '
        TableGroup65.ReportItem = Me.TextBox203
        '
        'TableGroup66
        '
        TableGroup66.ReportItem = Me.TextBox221
        '
        'TableGroup67
        '
        TableGroup67.Name = "Group1"
        TableGroup67.ReportItem = Me.TextBox204
        '
        'TableGroup68
        '
        TableGroup68.Name = "Group3"
        TableGroup68.ReportItem = Me.TextBox206
        '
        'TableGroup69
        '
        TableGroup69.Name = "Group2"
        TableGroup69.ReportItem = Me.TextBox207
        '
        'TableGroup70
        '
        TableGroup70.Name = "Group4"
        TableGroup70.ReportItem = Me.TextBox208
        '
        'TableGroup71
        '
        TableGroup71.Name = "Group5"
        TableGroup71.ReportItem = Me.TextBox209
        '
        'TableGroup72
        '
        TableGroup72.Name = "Group7"
        TableGroup72.ReportItem = Me.TextBox210
        '
        'TableGroup73
        '
        TableGroup73.Name = "Group6"
        TableGroup73.ReportItem = Me.TextBox211
        '
        'TableGroup74
        '
        TableGroup74.Name = "Group8"
        TableGroup74.ReportItem = Me.TextBox212
        '
        'TableGroup75
        '
        TableGroup75.Name = "Group9"
        TableGroup75.ReportItem = Me.TextBox213
        '
        'TableGroup76
        '
        TableGroup76.Name = "Group10"
        TableGroup76.ReportItem = Me.TextBox214
        '
        'TableGroup77
        '
        TableGroup77.Name = "Group12"
        TableGroup77.ReportItem = Me.TextBox215
        '
        'TableGroup78
        '
        TableGroup78.Name = "Group11"
        TableGroup78.ReportItem = Me.TextBox216
        '
        'TableGroup79
        '
        TableGroup79.Name = "Group13"
        TableGroup79.ReportItem = Me.TextBox144
        '
        'TableGroup81
        '
        TableGroup81.Name = "Group14"
        TableGroup81.ReportItem = Me.TextBox146
        '
        'TableGroup82
        '
        TableGroup82.Name = "Group15"
        TableGroup82.ReportItem = Me.TextBox148
        '
        'TableGroup83
        '
        TableGroup83.Name = "Group16"
        TableGroup83.ReportItem = Me.TextBox150
        '
        'TableGroup84
        '
        TableGroup84.Name = "Group18"
        TableGroup84.ReportItem = Me.TextBox152
        '
        'TableGroup85
        '
        TableGroup85.Name = "Group19"
        TableGroup85.ReportItem = Me.TextBox154
        '
        'TableGroup86
        '
        TableGroup86.Name = "Group20"
        TableGroup86.ReportItem = Me.TextBox159
        '
        'Table5
        '
        Me.Table5.ColumnGroups.Add(TableGroup63)
        Me.Table5.ColumnGroups.Add(TableGroup64)
        Me.Table5.ColumnGroups.Add(TableGroup65)
        Me.Table5.ColumnGroups.Add(TableGroup66)
        Me.Table5.ColumnGroups.Add(TableGroup67)
        Me.Table5.ColumnGroups.Add(TableGroup68)
        Me.Table5.ColumnGroups.Add(TableGroup69)
        Me.Table5.ColumnGroups.Add(TableGroup70)
        Me.Table5.ColumnGroups.Add(TableGroup71)
        Me.Table5.ColumnGroups.Add(TableGroup72)
        Me.Table5.ColumnGroups.Add(TableGroup73)
        Me.Table5.ColumnGroups.Add(TableGroup74)
        Me.Table5.ColumnGroups.Add(TableGroup75)
        Me.Table5.ColumnGroups.Add(TableGroup76)
        Me.Table5.ColumnGroups.Add(TableGroup77)
        Me.Table5.ColumnGroups.Add(TableGroup78)
        Me.Table5.ColumnGroups.Add(TableGroup79)
        Me.Table5.ColumnGroups.Add(TableGroup81)
        Me.Table5.ColumnGroups.Add(TableGroup82)
        Me.Table5.ColumnGroups.Add(TableGroup83)
        Me.Table5.ColumnGroups.Add(TableGroup84)
        Me.Table5.ColumnGroups.Add(TableGroup85)
        Me.Table5.ColumnGroups.Add(TableGroup86)
    End Sub

End Class
End Namespace
