Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart19()
        Dim formattingRule26 As New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule27 As New Telerik.Reporting.Drawing.FormattingRule
        Dim TableGroup1 As New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As New Telerik.Reporting.TableGroup()
        Dim TableGroup11 As New Telerik.Reporting.TableGroup()
        Dim TableGroup12 As New Telerik.Reporting.TableGroup()
        Dim TableGroup13 As New Telerik.Reporting.TableGroup()
        Dim TableGroup14 As New Telerik.Reporting.TableGroup()
        Dim TableGroup15 As New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As New Telerik.Reporting.TableGroup()
        Dim TableGroup17 As New Telerik.Reporting.TableGroup()
        Dim TableGroup18 As New Telerik.Reporting.TableGroup()
        Dim TableGroup19 As New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As New Telerik.Reporting.TableGroup()
        Dim TableGroup21 As New Telerik.Reporting.TableGroup()
        Dim TableGroup22 As New Telerik.Reporting.TableGroup()
        Dim TableGroup23 As New Telerik.Reporting.TableGroup()
        Dim TableGroup24 As New Telerik.Reporting.TableGroup()
        Dim TableGroup25 As New Telerik.Reporting.TableGroup()
        Dim TableGroup26 As New Telerik.Reporting.TableGroup()
        Dim TableGroup27 As New Telerik.Reporting.TableGroup()
        Dim TableGroup28 As New Telerik.Reporting.TableGroup()
        Dim TableGroup29 As New Telerik.Reporting.TableGroup()
        Dim TableGroup30 As New Telerik.Reporting.TableGroup()
        Dim TableGroup31 As New Telerik.Reporting.TableGroup()
        Dim TableGroup32 As New Telerik.Reporting.TableGroup()
        Dim TableGroup33 As New Telerik.Reporting.TableGroup()
        Dim TableGroup34 As New Telerik.Reporting.TableGroup()
        Dim TableGroup35 As New Telerik.Reporting.TableGroup()
        Dim TableGroup36 As New Telerik.Reporting.TableGroup()
        Dim TableGroup37 As New Telerik.Reporting.TableGroup()
        Dim TableGroup38 As New Telerik.Reporting.TableGroup()
        Dim TableGroup39 As New Telerik.Reporting.TableGroup()
        Dim TableGroup40 As New Telerik.Reporting.TableGroup()
        Dim TableGroup41 As New Telerik.Reporting.TableGroup()
        Dim TableGroup42 As New Telerik.Reporting.TableGroup()
        Dim TableGroup43 As New Telerik.Reporting.TableGroup()
        Dim TableGroup44 As New Telerik.Reporting.TableGroup()
        Dim TableGroup45 As New Telerik.Reporting.TableGroup()
        Dim TableGroup46 As New Telerik.Reporting.TableGroup()
        Dim TableGroup47 As New Telerik.Reporting.TableGroup()
        Dim TableGroup48 As New Telerik.Reporting.TableGroup()
        Dim TableGroup49 As New Telerik.Reporting.TableGroup()
        Dim TableGroup50 As New Telerik.Reporting.TableGroup()
        Dim TableGroup51 As New Telerik.Reporting.TableGroup()
        Dim TableGroup52 As New Telerik.Reporting.TableGroup()
        Dim TableGroup53 As New Telerik.Reporting.TableGroup()
        Dim TableGroup54 As New Telerik.Reporting.TableGroup()
        Dim TableGroup55 As New Telerik.Reporting.TableGroup()
        Dim TableGroup56 As New Telerik.Reporting.TableGroup()
        Dim TableGroup57 As New Telerik.Reporting.TableGroup()
        Dim TableGroup58 As New Telerik.Reporting.TableGroup()
        Dim TableGroup59 As New Telerik.Reporting.TableGroup()
        Dim TableGroup60 As New Telerik.Reporting.TableGroup()
        Dim TableGroup61 As New Telerik.Reporting.TableGroup()
        Dim TableGroup62 As New Telerik.Reporting.TableGroup()
        Me.TextBox498.Name = "TextBox498"
        Me.TextBox498.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox498.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox498.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox498.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox498.Style.Color = System.Drawing.Color.Black
        Me.TextBox498.Style.Font.Name = "Arial"
        Me.TextBox498.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox498.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox498.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox498.Value = "= Fields.Al7"
        formattingRule26.Filters.Add(New Telerik.Reporting.Filter("=Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule26.Style.Visible = False
        formattingRule27.Filters.Add(New Telerik.Reporting.Filter("=Fields.Maisde7Disciplinas", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule27.Style.Visible = False
        Me.GroupHeaderSection2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule26, formattingRule27})
        Me.GroupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R)
        Me.GroupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2})
        Me.GroupHeaderSection2.Name = "GroupHeaderSection2"
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Notas"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0000020265579224R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.5220904350280762R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000078082084656R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000078082084656R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5000010132789612R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0000040531158447R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.85875022411346436R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox9)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox10)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox11)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox12)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox13)
        Me.Table2.Body.SetCellContent(0, 46, Me.TextBox14)
        Me.Table2.Body.SetCellContent(0, 45, Me.TextBox15)
        Me.Table2.Body.SetCellContent(0, 44, Me.TextBox16)
        Me.Table2.Body.SetCellContent(0, 42, Me.TextBox17)
        Me.Table2.Body.SetCellContent(0, 41, Me.TextBox18)
        Me.Table2.Body.SetCellContent(0, 40, Me.TextBox19)
        Me.Table2.Body.SetCellContent(0, 39, Me.TextBox20)
        Me.Table2.Body.SetCellContent(0, 38, Me.TextBox21)
        Me.Table2.Body.SetCellContent(0, 36, Me.TextBox22)
        Me.Table2.Body.SetCellContent(0, 35, Me.TextBox23)
        Me.Table2.Body.SetCellContent(0, 34, Me.TextBox24)
        Me.Table2.Body.SetCellContent(0, 33, Me.TextBox26)
        Me.Table2.Body.SetCellContent(0, 32, Me.TextBox29)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox30)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox31)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox32)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox33)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox34)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox35)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox36)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox37)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox38)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox39)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox40)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox41)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox42)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox43)
        Me.Table2.Body.SetCellContent(0, 22, Me.TextBox44)
        Me.Table2.Body.SetCellContent(0, 23, Me.TextBox45)
        Me.Table2.Body.SetCellContent(0, 24, Me.TextBox46)
        Me.Table2.Body.SetCellContent(0, 26, Me.TextBox47)
        Me.Table2.Body.SetCellContent(0, 27, Me.TextBox48)
        Me.Table2.Body.SetCellContent(0, 28, Me.TextBox49)
        Me.Table2.Body.SetCellContent(0, 29, Me.TextBox50)
        Me.Table2.Body.SetCellContent(0, 30, Me.TextBox51)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox52)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox53)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox54)
        Me.Table2.Body.SetCellContent(0, 25, Me.TextBox55)
        Me.Table2.Body.SetCellContent(0, 31, Me.TextBox56)
        Me.Table2.Body.SetCellContent(0, 37, Me.TextBox57)
        Me.Table2.Body.SetCellContent(0, 43, Me.TextBox58)
        TableGroup1.ReportItem = Me.TextBox59
        TableGroup2.ReportItem = Me.TextBox60
        TableGroup5.Name = "Group6"
        TableGroup5.ReportItem = Me.TextBox61
        TableGroup6.Name = "Group4"
        TableGroup6.ReportItem = Me.TextBox62
        TableGroup7.Name = "Group8"
        TableGroup7.ReportItem = Me.TextBox63
        TableGroup8.Name = "Group11"
        TableGroup8.ReportItem = Me.TextBox64
        TableGroup9.Name = "Group14"
        TableGroup9.ReportItem = Me.TextBox65
        TableGroup10.Name = "Group47"
        TableGroup10.ReportItem = Me.TextBox66
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.ChildGroups.Add(TableGroup6)
        TableGroup4.ChildGroups.Add(TableGroup7)
        TableGroup4.ChildGroups.Add(TableGroup8)
        TableGroup4.ChildGroups.Add(TableGroup9)
        TableGroup4.ChildGroups.Add(TableGroup10)
        TableGroup4.Name = "Group3"
        TableGroup4.ReportItem = Me.TextBox67
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.ReportItem = Me.TextBox68
        TableGroup13.Name = "Group5"
        TableGroup13.ReportItem = Me.TextBox69
        TableGroup14.Name = "Group10"
        TableGroup14.ReportItem = Me.TextBox70
        TableGroup15.Name = "Group15"
        TableGroup15.ReportItem = Me.TextBox71
        TableGroup16.Name = "Group18"
        TableGroup16.ReportItem = Me.TextBox72
        TableGroup17.Name = "Group21"
        TableGroup17.ReportItem = Me.TextBox73
        TableGroup18.Name = "Group48"
        TableGroup18.ReportItem = Me.TextBox74
        TableGroup12.ChildGroups.Add(TableGroup13)
        TableGroup12.ChildGroups.Add(TableGroup14)
        TableGroup12.ChildGroups.Add(TableGroup15)
        TableGroup12.ChildGroups.Add(TableGroup16)
        TableGroup12.ChildGroups.Add(TableGroup17)
        TableGroup12.ChildGroups.Add(TableGroup18)
        TableGroup12.Name = "Group2"
        TableGroup12.ReportItem = Me.TextBox75
        TableGroup11.ChildGroups.Add(TableGroup12)
        TableGroup11.Name = "Group1"
        TableGroup11.ReportItem = Me.TextBox76
        TableGroup21.Name = "Group12"
        TableGroup21.ReportItem = Me.TextBox77
        TableGroup22.Name = "Group17"
        TableGroup22.ReportItem = Me.TextBox78
        TableGroup23.Name = "Group22"
        TableGroup23.ReportItem = Me.TextBox79
        TableGroup24.Name = "Group25"
        TableGroup24.ReportItem = Me.TextBox83
        TableGroup25.Name = "Group28"
        TableGroup25.ReportItem = Me.TextBox84
        TableGroup26.Name = "Group51"
        TableGroup26.ReportItem = Me.TextBox85
        TableGroup20.ChildGroups.Add(TableGroup21)
        TableGroup20.ChildGroups.Add(TableGroup22)
        TableGroup20.ChildGroups.Add(TableGroup23)
        TableGroup20.ChildGroups.Add(TableGroup24)
        TableGroup20.ChildGroups.Add(TableGroup25)
        TableGroup20.ChildGroups.Add(TableGroup26)
        TableGroup20.Name = "Group9"
        TableGroup20.ReportItem = Me.TextBox86
        TableGroup19.ChildGroups.Add(TableGroup20)
        TableGroup19.Name = "Group7"
        TableGroup19.ReportItem = Me.TextBox95
        TableGroup29.Name = "Group19"
        TableGroup29.ReportItem = Me.TextBox96
        TableGroup30.Name = "Group24"
        TableGroup30.ReportItem = Me.TextBox97
        TableGroup31.Name = "Group29"
        TableGroup31.ReportItem = Me.TextBox98
        TableGroup32.Name = "Group32"
        TableGroup32.ReportItem = Me.TextBox99
        TableGroup33.Name = "Group35"
        TableGroup33.ReportItem = Me.TextBox100
        TableGroup34.Name = "Group52"
        TableGroup34.ReportItem = Me.TextBox101
        TableGroup28.ChildGroups.Add(TableGroup29)
        TableGroup28.ChildGroups.Add(TableGroup30)
        TableGroup28.ChildGroups.Add(TableGroup31)
        TableGroup28.ChildGroups.Add(TableGroup32)
        TableGroup28.ChildGroups.Add(TableGroup33)
        TableGroup28.ChildGroups.Add(TableGroup34)
        TableGroup28.Name = "Group16"
        TableGroup28.ReportItem = Me.TextBox102
        TableGroup27.ChildGroups.Add(TableGroup28)
        TableGroup27.Name = "Group13"
        TableGroup27.ReportItem = Me.TextBox103
        TableGroup37.Name = "Group26"
        TableGroup37.ReportItem = Me.TextBox104
        TableGroup38.Name = "Group31"
        TableGroup38.ReportItem = Me.TextBox105
        TableGroup39.Name = "Group36"
        TableGroup39.ReportItem = Me.TextBox106
        TableGroup40.Name = "Group39"
        TableGroup40.ReportItem = Me.TextBox107
        TableGroup41.Name = "Group42"
        TableGroup41.ReportItem = Me.TextBox108
        TableGroup42.Name = "Group54"
        TableGroup42.ReportItem = Me.TextBox109
        TableGroup36.ChildGroups.Add(TableGroup37)
        TableGroup36.ChildGroups.Add(TableGroup38)
        TableGroup36.ChildGroups.Add(TableGroup39)
        TableGroup36.ChildGroups.Add(TableGroup40)
        TableGroup36.ChildGroups.Add(TableGroup41)
        TableGroup36.ChildGroups.Add(TableGroup42)
        TableGroup36.Name = "Group23"
        TableGroup36.ReportItem = Me.TextBox110
        TableGroup35.ChildGroups.Add(TableGroup36)
        TableGroup35.Name = "Group20"
        TableGroup35.ReportItem = Me.TextBox115
        TableGroup45.Name = "Group33"
        TableGroup45.ReportItem = Me.TextBox116
        TableGroup46.Name = "Group38"
        TableGroup46.ReportItem = Me.TextBox117
        TableGroup47.Name = "Group43"
        TableGroup47.ReportItem = Me.TextBox118
        TableGroup48.Name = "Group46"
        TableGroup48.ReportItem = Me.TextBox119
        TableGroup49.Name = "Group49"
        TableGroup49.ReportItem = Me.TextBox120
        TableGroup50.Name = "Group57"
        TableGroup50.ReportItem = Me.TextBox121
        TableGroup44.ChildGroups.Add(TableGroup45)
        TableGroup44.ChildGroups.Add(TableGroup46)
        TableGroup44.ChildGroups.Add(TableGroup47)
        TableGroup44.ChildGroups.Add(TableGroup48)
        TableGroup44.ChildGroups.Add(TableGroup49)
        TableGroup44.ChildGroups.Add(TableGroup50)
        TableGroup44.Name = "Group30"
        TableGroup44.ReportItem = Me.TextBox122
        TableGroup43.ChildGroups.Add(TableGroup44)
        TableGroup43.Name = "Group27"
        TableGroup43.ReportItem = Me.TextBox123
        TableGroup53.Name = "Group40"
        TableGroup53.ReportItem = Me.TextBox124
        TableGroup54.Name = "Group45"
        TableGroup54.ReportItem = Me.TextBox125
        TableGroup55.Name = "Group50"
        TableGroup55.ReportItem = Me.TextBox126
        TableGroup56.Name = "Group53"
        TableGroup56.ReportItem = Me.TextBox127
        TableGroup57.Name = "Group56"
        TableGroup57.ReportItem = Me.TextBox139
        TableGroup58.Name = "Group59"
        TableGroup58.ReportItem = Me.TextBox141
        TableGroup52.ChildGroups.Add(TableGroup53)
        TableGroup52.ChildGroups.Add(TableGroup54)
        TableGroup52.ChildGroups.Add(TableGroup55)
        TableGroup52.ChildGroups.Add(TableGroup56)
        TableGroup52.ChildGroups.Add(TableGroup57)
        TableGroup52.ChildGroups.Add(TableGroup58)
        TableGroup52.Name = "Group37"
        TableGroup52.ReportItem = Me.TextBox143
        TableGroup51.ChildGroups.Add(TableGroup52)
        TableGroup51.Name = "Group34"
        TableGroup51.ReportItem = Me.TextBox145
        TableGroup59.Name = "Group55"
        TableGroup59.ReportItem = Me.TextBox224
        TableGroup60.Name = "Group58"
        TableGroup60.ReportItem = Me.TextBox225
        TableGroup61.Name = "Group61"
        TableGroup61.ReportItem = Me.TextBox226
        Me.Table2.ColumnGroups.Add(TableGroup1)
        Me.Table2.ColumnGroups.Add(TableGroup2)
        Me.Table2.ColumnGroups.Add(TableGroup3)
        Me.Table2.ColumnGroups.Add(TableGroup11)
        Me.Table2.ColumnGroups.Add(TableGroup19)
        Me.Table2.ColumnGroups.Add(TableGroup27)
        Me.Table2.ColumnGroups.Add(TableGroup35)
        Me.Table2.ColumnGroups.Add(TableGroup43)
        Me.Table2.ColumnGroups.Add(TableGroup51)
        Me.Table2.ColumnGroups.Add(TableGroup59)
        Me.Table2.ColumnGroups.Add(TableGroup60)
        Me.Table2.ColumnGroups.Add(TableGroup61)
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox26, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox36, Me.TextBox37, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.TextBox68, Me.TextBox67, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox66, Me.TextBox76, Me.TextBox75, Me.TextBox69, Me.TextBox70, Me.TextBox71, Me.TextBox72, Me.TextBox73, Me.TextBox74, Me.TextBox95, Me.TextBox86, Me.TextBox77, Me.TextBox78, Me.TextBox79, Me.TextBox83, Me.TextBox84, Me.TextBox85, Me.TextBox103, Me.TextBox102, Me.TextBox96, Me.TextBox97, Me.TextBox98, Me.TextBox99, Me.TextBox100, Me.TextBox101, Me.TextBox115, Me.TextBox110, Me.TextBox104, Me.TextBox105, Me.TextBox106, Me.TextBox107, Me.TextBox108, Me.TextBox109, Me.TextBox123, Me.TextBox122, Me.TextBox116, Me.TextBox117, Me.TextBox118, Me.TextBox119, Me.TextBox120, Me.TextBox121, Me.TextBox145, Me.TextBox143, Me.TextBox124, Me.TextBox125, Me.TextBox126, Me.TextBox127, Me.TextBox139, Me.TextBox141, Me.TextBox224, Me.TextBox225, Me.TextBox226})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R))
        Me.Table2.Name = "Table2"
        TableGroup62.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup62.Name = "DetailGroup"
        Me.Table2.RowGroups.Add(TableGroup62)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.680833816528321R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
    End Sub
End Class
End Namespace
