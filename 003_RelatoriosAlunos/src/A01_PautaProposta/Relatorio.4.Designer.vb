Namespace Relatorios.Alunos.A01_PautaProposta
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart5()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim format4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        Dim tableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TextBox53
        '
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0529167652130127R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox53.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox53.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox53.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox53.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox53.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox53.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox53.Style.Color = System.Drawing.Color.Black
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.Value = "= Fields.NProcesso"
        '
        'Table3
        '
        Me.Table3.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Faltas"))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(12.0R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.0R)))
        Me.Table3.Body.SetCellContent(0, 0, Me.TextBox179)
        tableGroup1.ReportItem = Me.TextBox91
        Me.Table3.ColumnGroups.Add(tableGroup1)
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox179, Me.TextBox91})
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(1.3999996185302734R))
        Me.Table3.Name = "Table3"
        tableGroup2.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup2.Name = "DetailGroup"
        Me.Table3.RowGroups.Add(tableGroup2)
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        '
        'TextBox179
        '
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.0R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.TextBox8, Me.Shape1, Me.Shape2})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'PictureBox1
        '
        Me.PictureBox1.Bindings.Add(New Telerik.Reporting.Binding("Value", "=Fields.ImagemEscola"))
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "= Fields.NomeEscola"
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700101852416992R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.7322914600372314R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700101852416992R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'format4
        '
        format4.Filters.Add(New Telerik.Reporting.Filter("=Fields.Maisde10", Telerik.Reporting.FilterOperator.Equal, "False"))
        format4.Style.Visible = False
        '
        'detail
        '
        Me.detail.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {format4})
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2, Me.Table4})
        Me.detail.Name = "detail"
        '
        'Table2
        '
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Faltas"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.99999874830245972R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.99999475479126R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5499993562698364R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5499993562698364R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.54999977350234985R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.54999977350234985R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.54999977350234985R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.54999977350234985R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.54999977350234985R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.54999977350234985R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.54999977350234985R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.54999977350234985R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5499993562698364R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.54999977350234985R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.54999977350234985R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.54999977350234985R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.54999977350234985R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.54999977350234985R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.54999977350234985R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500001311302185R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500001311302185R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500001311302185R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500001311302185R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500001311302185R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500001311302185R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500001311302185R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500001311302185R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500001311302185R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500001311302185R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500001311302185R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500001311302185R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500001311302185R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.1322922706604004R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0500001907348633R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox41)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox42)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox44)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox45)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox46)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox47)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox48)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox49)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox50)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox51)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox52)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox55)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox84)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox85)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox86)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox95)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox96)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox97)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox101)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox102)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox103)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox105)
        Me.Table2.Body.SetCellContent(0, 22, Me.TextBox107)
        Me.Table2.Body.SetCellContent(0, 23, Me.TextBox110)
        Me.Table2.Body.SetCellContent(0, 24, Me.TextBox111)
        Me.Table2.Body.SetCellContent(0, 25, Me.TextBox113)
        Me.Table2.Body.SetCellContent(0, 26, Me.TextBox114)
        Me.Table2.Body.SetCellContent(0, 27, Me.TextBox115)
        Me.Table2.Body.SetCellContent(0, 28, Me.TextBox116)
        Me.Table2.Body.SetCellContent(0, 29, Me.TextBox117)
        Me.Table2.Body.SetCellContent(0, 30, Me.TextBox119)
        Me.Table2.Body.SetCellContent(0, 31, Me.TextBox120)
        Me.Table2.Body.SetCellContent(0, 32, Me.TextBox121)
        Me.Table2.Body.SetCellContent(0, 33, Me.TextBox122)
        tableGroup3.ReportItem = Me.TextBox123
        tableGroup4.ReportItem = Me.TextBox124
        tableGroup15.Name = "Group14"
        tableGroup15.ReportItem = Me.TextBox125
        tableGroup16.Name = "Group15"
        tableGroup16.ReportItem = Me.TextBox127
        tableGroup17.Name = "Group16"
        tableGroup17.ReportItem = Me.TextBox128
        tableGroup14.ChildGroups.Add(tableGroup15)
        tableGroup14.ChildGroups.Add(tableGroup16)
        tableGroup14.ChildGroups.Add(tableGroup17)
        tableGroup14.ReportItem = Me.TextBox129
        tableGroup19.Name = "Group2"
        tableGroup19.ReportItem = Me.TextBox130
        tableGroup20.Name = "Group4"
        tableGroup20.ReportItem = Me.TextBox131
        tableGroup21.Name = "Group6"
        tableGroup21.ReportItem = Me.TextBox132
        tableGroup18.ChildGroups.Add(tableGroup19)
        tableGroup18.ChildGroups.Add(tableGroup20)
        tableGroup18.ChildGroups.Add(tableGroup21)
        tableGroup18.Name = "Group1"
        tableGroup18.ReportItem = Me.TextBox134
        tableGroup23.Name = "Group8"
        tableGroup23.ReportItem = Me.TextBox135
        tableGroup24.Name = "Group5"
        tableGroup24.ReportItem = Me.TextBox136
        tableGroup25.Name = "Group10"
        tableGroup25.ReportItem = Me.TextBox137
        tableGroup22.ChildGroups.Add(tableGroup23)
        tableGroup22.ChildGroups.Add(tableGroup24)
        tableGroup22.ChildGroups.Add(tableGroup25)
        tableGroup22.Name = "Group7"
        tableGroup22.ReportItem = Me.TextBox138
        tableGroup27.Name = "Group9"
        tableGroup27.ReportItem = Me.TextBox139
        tableGroup28.Name = "Group12"
        tableGroup28.ReportItem = Me.TextBox141
        tableGroup29.Name = "Group17"
        tableGroup29.ReportItem = Me.TextBox142
        tableGroup26.ChildGroups.Add(tableGroup27)
        tableGroup26.ChildGroups.Add(tableGroup28)
        tableGroup26.ChildGroups.Add(tableGroup29)
        tableGroup26.Name = "Group3"
        tableGroup26.ReportItem = Me.TextBox143
        tableGroup31.Name = "Group13"
        tableGroup31.ReportItem = Me.TextBox144
        tableGroup32.Name = "Group19"
        tableGroup32.ReportItem = Me.TextBox145
        tableGroup33.Name = "Group21"
        tableGroup33.ReportItem = Me.TextBox146
        tableGroup30.ChildGroups.Add(tableGroup31)
        tableGroup30.ChildGroups.Add(tableGroup32)
        tableGroup30.ChildGroups.Add(tableGroup33)
        tableGroup30.Name = "Group11"
        tableGroup30.ReportItem = Me.TextBox148
        tableGroup35.Name = "Group20"
        tableGroup35.ReportItem = Me.TextBox149
        tableGroup36.Name = "Group23"
        tableGroup36.ReportItem = Me.TextBox150
        tableGroup37.Name = "Group25"
        tableGroup37.ReportItem = Me.TextBox151
        tableGroup34.ChildGroups.Add(tableGroup35)
        tableGroup34.ChildGroups.Add(tableGroup36)
        tableGroup34.ChildGroups.Add(tableGroup37)
        tableGroup34.Name = "Group18"
        tableGroup34.ReportItem = Me.TextBox152
        tableGroup39.Name = "Group24"
        tableGroup39.ReportItem = Me.TextBox153
        tableGroup40.Name = "Group27"
        tableGroup40.ReportItem = Me.TextBox155
        tableGroup41.Name = "Group29"
        tableGroup41.ReportItem = Me.TextBox156
        tableGroup38.ChildGroups.Add(tableGroup39)
        tableGroup38.ChildGroups.Add(tableGroup40)
        tableGroup38.ChildGroups.Add(tableGroup41)
        tableGroup38.Name = "Group22"
        tableGroup38.ReportItem = Me.TextBox157
        tableGroup43.Name = "Group28"
        tableGroup43.ReportItem = Me.TextBox158
        tableGroup44.Name = "Group31"
        tableGroup44.ReportItem = Me.TextBox159
        tableGroup45.Name = "Group33"
        tableGroup45.ReportItem = Me.TextBox160
        tableGroup42.ChildGroups.Add(tableGroup43)
        tableGroup42.ChildGroups.Add(tableGroup44)
        tableGroup42.ChildGroups.Add(tableGroup45)
        tableGroup42.Name = "Group26"
        tableGroup42.ReportItem = Me.TextBox162
        tableGroup48.Name = "Group32"
        tableGroup48.ReportItem = Me.TextBox163
        tableGroup49.Name = "Group35"
        tableGroup49.ReportItem = Me.TextBox164
        tableGroup50.Name = "Group37"
        tableGroup50.ReportItem = Me.TextBox165
        tableGroup47.ChildGroups.Add(tableGroup48)
        tableGroup47.ChildGroups.Add(tableGroup49)
        tableGroup47.ChildGroups.Add(tableGroup50)
        tableGroup47.Name = "Group30"
        tableGroup47.ReportItem = Me.TextBox166
        tableGroup52.Name = "Group36"
        tableGroup52.ReportItem = Me.TextBox167
        tableGroup53.Name = "Group39"
        tableGroup53.ReportItem = Me.TextBox169
        tableGroup54.Name = "Group41"
        tableGroup54.ReportItem = Me.TextBox170
        tableGroup51.ChildGroups.Add(tableGroup52)
        tableGroup51.ChildGroups.Add(tableGroup53)
        tableGroup51.ChildGroups.Add(tableGroup54)
        tableGroup51.Name = "Group34"
        tableGroup51.ReportItem = Me.TextBox172
        tableGroup56.Name = "Group42"
        tableGroup56.ReportItem = Me.TextBox173
        tableGroup57.Name = "Group44"
        tableGroup57.ReportItem = Me.TextBox175
        Me.Table2.ColumnGroups.Add(tableGroup3)
        Me.Table2.ColumnGroups.Add(tableGroup4)
        Me.Table2.ColumnGroups.Add(tableGroup14)
        Me.Table2.ColumnGroups.Add(tableGroup18)
        Me.Table2.ColumnGroups.Add(tableGroup22)
        Me.Table2.ColumnGroups.Add(tableGroup26)
        Me.Table2.ColumnGroups.Add(tableGroup30)
        Me.Table2.ColumnGroups.Add(tableGroup34)
        Me.Table2.ColumnGroups.Add(tableGroup38)
        Me.Table2.ColumnGroups.Add(tableGroup42)
        Me.Table2.ColumnGroups.Add(tableGroup47)
        Me.Table2.ColumnGroups.Add(tableGroup51)
        Me.Table2.ColumnGroups.Add(tableGroup56)
        Me.Table2.ColumnGroups.Add(tableGroup57)
        Me.Table2.ColumnHeadersPrintOnEveryPage = True
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox41, Me.TextBox42, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox55, Me.TextBox84, Me.TextBox85, Me.TextBox86, Me.TextBox95, Me.TextBox96, Me.TextBox97, Me.TextBox101, Me.TextBox102, Me.TextBox103, Me.TextBox105, Me.TextBox107, Me.TextBox110, Me.TextBox111, Me.TextBox113, Me.TextBox114, Me.TextBox115, Me.TextBox116, Me.TextBox117, Me.TextBox119, Me.TextBox120, Me.TextBox121, Me.TextBox122, Me.TextBox123, Me.TextBox124, Me.TextBox129, Me.TextBox125, Me.TextBox127, Me.TextBox128, Me.TextBox134, Me.TextBox130, Me.TextBox131, Me.TextBox132, Me.TextBox138, Me.TextBox135, Me.TextBox136, Me.TextBox137, Me.TextBox143, Me.TextBox139, Me.TextBox141, Me.TextBox142, Me.TextBox148, Me.TextBox144, Me.TextBox145, Me.TextBox146, Me.TextBox152, Me.TextBox149, Me.TextBox150, Me.TextBox151, Me.TextBox157, Me.TextBox153, Me.TextBox155, Me.TextBox156, Me.TextBox162, Me.TextBox158, Me.TextBox159, Me.TextBox160, Me.TextBox166, Me.TextBox163, Me.TextBox164, Me.TextBox165, Me.TextBox172, Me.TextBox167, Me.TextBox169, Me.TextBox170, Me.TextBox173, Me.TextBox175})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.256798329966728E-10R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Table2.Name = "Table2"
        tableGroup58.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup58.Name = "DetailGroup"
        Me.Table2.RowGroups.Add(tableGroup58)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.682281494140625R), Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R))
        Me.Table2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.Table2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    End Sub
End Class
End Namespace
