Namespace Relatorios.Alunos.A01B
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart6()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox58.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox58.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox58.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox58.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox58.Style.Color = System.Drawing.Color.Black
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.Value = "= Fields.Disc10_3P"
        '
        'Table3
        '
        Me.Table3.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Faltas"))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(12.0R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0R)))
        Me.Table3.Body.SetCellContent(0, 0, Me.TextBox179)
        tableGroup1.ReportItem = Me.TextBox91
        Me.Table3.ColumnGroups.Add(tableGroup1)
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox179, Me.TextBox91})
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0264571905136108R), Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R))
        Me.Table3.Name = "Table3"
        tableGroup2.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup2.Name = "DetailGroup"
        Me.Table3.RowGroups.Add(tableGroup2)
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox179
        '
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.5871832370758057R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.08854170888662338R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.1871836185455322R))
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
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.3194751739501953R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700101852416992R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'detail
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("=Fields.Maisde10", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule1.Style.Visible = False
        Me.detail.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2, Me.Table4})
        Me.detail.Name = "detail"
        '
        'Table2
        '
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Faltas"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.999998927116394R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.999995231628418R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5499994158744812R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5499994158744812R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5499997735023499R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5499997735023499R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5499997735023499R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5499997735023499R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5499997735023499R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5499997735023499R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5499997735023499R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5499994158744812R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5499997735023499R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5499997735023499R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5499997735023499R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5499997735023499R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5499997735023499R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5499997735023499R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.1322922706604004R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox9)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox10)
        Me.Table2.Body.SetCellContent(0, 32, Me.TextBox11)
        Me.Table2.Body.SetCellContent(0, 33, Me.TextBox13)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox14)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox15)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox16)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox17)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox18)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox19)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox20)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox21)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox22)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox23)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox24)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox25)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox26)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox27)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox28)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox29)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox30)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox31)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox32)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox33)
        Me.Table2.Body.SetCellContent(0, 22, Me.TextBox34)
        Me.Table2.Body.SetCellContent(0, 23, Me.TextBox35)
        Me.Table2.Body.SetCellContent(0, 24, Me.TextBox36)
        Me.Table2.Body.SetCellContent(0, 25, Me.TextBox37)
        Me.Table2.Body.SetCellContent(0, 26, Me.TextBox38)
        Me.Table2.Body.SetCellContent(0, 27, Me.TextBox43)
        Me.Table2.Body.SetCellContent(0, 28, Me.TextBox53)
        Me.Table2.Body.SetCellContent(0, 29, Me.TextBox54)
        Me.Table2.Body.SetCellContent(0, 30, Me.TextBox84)
        Me.Table2.Body.SetCellContent(0, 31, Me.TextBox85)
        tableGroup3.ReportItem = Me.TextBox86
        tableGroup4.ReportItem = Me.TextBox121
        tableGroup6.Name = "Group14"
        tableGroup6.ReportItem = Me.TextBox122
        tableGroup7.Name = "Group15"
        tableGroup7.ReportItem = Me.TextBox123
        tableGroup8.Name = "Group16"
        tableGroup8.ReportItem = Me.TextBox124
        tableGroup5.ChildGroups.Add(tableGroup6)
        tableGroup5.ChildGroups.Add(tableGroup7)
        tableGroup5.ChildGroups.Add(tableGroup8)
        tableGroup5.ReportItem = Me.TextBox125
        tableGroup10.Name = "Group2"
        tableGroup10.ReportItem = Me.TextBox127
        tableGroup11.Name = "Group4"
        tableGroup11.ReportItem = Me.TextBox128
        tableGroup12.Name = "Group6"
        tableGroup12.ReportItem = Me.TextBox129
        tableGroup9.ChildGroups.Add(tableGroup10)
        tableGroup9.ChildGroups.Add(tableGroup11)
        tableGroup9.ChildGroups.Add(tableGroup12)
        tableGroup9.Name = "Group1"
        tableGroup9.ReportItem = Me.TextBox130
        tableGroup14.Name = "Group8"
        tableGroup14.ReportItem = Me.TextBox131
        tableGroup15.Name = "Group5"
        tableGroup15.ReportItem = Me.TextBox132
        tableGroup16.Name = "Group10"
        tableGroup16.ReportItem = Me.TextBox134
        tableGroup13.ChildGroups.Add(tableGroup14)
        tableGroup13.ChildGroups.Add(tableGroup15)
        tableGroup13.ChildGroups.Add(tableGroup16)
        tableGroup13.Name = "Group7"
        tableGroup13.ReportItem = Me.TextBox135
        tableGroup18.Name = "Group9"
        tableGroup18.ReportItem = Me.TextBox136
        tableGroup19.Name = "Group12"
        tableGroup19.ReportItem = Me.TextBox137
        tableGroup20.Name = "Group17"
        tableGroup20.ReportItem = Me.TextBox138
        tableGroup17.ChildGroups.Add(tableGroup18)
        tableGroup17.ChildGroups.Add(tableGroup19)
        tableGroup17.ChildGroups.Add(tableGroup20)
        tableGroup17.Name = "Group3"
        tableGroup17.ReportItem = Me.TextBox139
        tableGroup22.Name = "Group13"
        tableGroup22.ReportItem = Me.TextBox141
        tableGroup23.Name = "Group19"
        tableGroup23.ReportItem = Me.TextBox142
        tableGroup24.Name = "Group21"
        tableGroup24.ReportItem = Me.TextBox143
        tableGroup21.ChildGroups.Add(tableGroup22)
        tableGroup21.ChildGroups.Add(tableGroup23)
        tableGroup21.ChildGroups.Add(tableGroup24)
        tableGroup21.Name = "Group11"
        tableGroup21.ReportItem = Me.TextBox144
        tableGroup26.Name = "Group20"
        tableGroup26.ReportItem = Me.TextBox145
        tableGroup27.Name = "Group23"
        tableGroup27.ReportItem = Me.TextBox146
        tableGroup28.Name = "Group25"
        tableGroup28.ReportItem = Me.TextBox148
        tableGroup25.ChildGroups.Add(tableGroup26)
        tableGroup25.ChildGroups.Add(tableGroup27)
        tableGroup25.ChildGroups.Add(tableGroup28)
        tableGroup25.Name = "Group18"
        tableGroup25.ReportItem = Me.TextBox149
        tableGroup30.Name = "Group24"
        tableGroup30.ReportItem = Me.TextBox150
        tableGroup31.Name = "Group27"
        tableGroup31.ReportItem = Me.TextBox151
        tableGroup32.Name = "Group29"
        tableGroup32.ReportItem = Me.TextBox152
        tableGroup29.ChildGroups.Add(tableGroup30)
        tableGroup29.ChildGroups.Add(tableGroup31)
        tableGroup29.ChildGroups.Add(tableGroup32)
        tableGroup29.Name = "Group22"
        tableGroup29.ReportItem = Me.TextBox153
        tableGroup34.Name = "Group28"
        tableGroup34.ReportItem = Me.TextBox155
        tableGroup35.Name = "Group31"
        tableGroup35.ReportItem = Me.TextBox156
        tableGroup36.Name = "Group33"
        tableGroup36.ReportItem = Me.TextBox157
        tableGroup33.ChildGroups.Add(tableGroup34)
        tableGroup33.ChildGroups.Add(tableGroup35)
        tableGroup33.ChildGroups.Add(tableGroup36)
        tableGroup33.Name = "Group26"
        tableGroup33.ReportItem = Me.TextBox158
        tableGroup38.Name = "Group32"
        tableGroup38.ReportItem = Me.TextBox159
        tableGroup39.Name = "Group35"
        tableGroup39.ReportItem = Me.TextBox160
        tableGroup40.Name = "Group37"
        tableGroup40.ReportItem = Me.TextBox162
        tableGroup37.ChildGroups.Add(tableGroup38)
        tableGroup37.ChildGroups.Add(tableGroup39)
        tableGroup37.ChildGroups.Add(tableGroup40)
        tableGroup37.Name = "Group30"
        tableGroup37.ReportItem = Me.TextBox163
        tableGroup42.Name = "Group36"
        tableGroup42.ReportItem = Me.TextBox164
        tableGroup43.Name = "Group39"
        tableGroup43.ReportItem = Me.TextBox165
        tableGroup44.Name = "Group41"
        tableGroup44.ReportItem = Me.TextBox166
        tableGroup41.ChildGroups.Add(tableGroup42)
        tableGroup41.ChildGroups.Add(tableGroup43)
        tableGroup41.ChildGroups.Add(tableGroup44)
        tableGroup41.Name = "Group34"
        tableGroup41.ReportItem = Me.TextBox167
        tableGroup45.Name = "Group42"
        tableGroup45.ReportItem = Me.TextBox169
        tableGroup46.Name = "Group44"
        tableGroup46.ReportItem = Me.TextBox170
        Me.Table2.ColumnGroups.Add(tableGroup3)
        Me.Table2.ColumnGroups.Add(tableGroup4)
        Me.Table2.ColumnGroups.Add(tableGroup5)
        Me.Table2.ColumnGroups.Add(tableGroup9)
        Me.Table2.ColumnGroups.Add(tableGroup13)
        Me.Table2.ColumnGroups.Add(tableGroup17)
        Me.Table2.ColumnGroups.Add(tableGroup21)
        Me.Table2.ColumnGroups.Add(tableGroup25)
        Me.Table2.ColumnGroups.Add(tableGroup29)
        Me.Table2.ColumnGroups.Add(tableGroup33)
        Me.Table2.ColumnGroups.Add(tableGroup37)
        Me.Table2.ColumnGroups.Add(tableGroup41)
        Me.Table2.ColumnGroups.Add(tableGroup45)
        Me.Table2.ColumnGroups.Add(tableGroup46)
        Me.Table2.ColumnHeadersPrintOnEveryPage = True
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox36, Me.TextBox37, Me.TextBox38, Me.TextBox43, Me.TextBox53, Me.TextBox54, Me.TextBox84, Me.TextBox85, Me.TextBox86, Me.TextBox121, Me.TextBox125, Me.TextBox122, Me.TextBox123, Me.TextBox124, Me.TextBox130, Me.TextBox127, Me.TextBox128, Me.TextBox129, Me.TextBox135, Me.TextBox131, Me.TextBox132, Me.TextBox134, Me.TextBox139, Me.TextBox136, Me.TextBox137, Me.TextBox138, Me.TextBox144, Me.TextBox141, Me.TextBox142, Me.TextBox143, Me.TextBox149, Me.TextBox145, Me.TextBox146, Me.TextBox148, Me.TextBox153, Me.TextBox150, Me.TextBox151, Me.TextBox152, Me.TextBox158, Me.TextBox155, Me.TextBox156, Me.TextBox157, Me.TextBox163, Me.TextBox159, Me.TextBox160, Me.TextBox162, Me.TextBox167, Me.TextBox164, Me.TextBox165, Me.TextBox166, Me.TextBox169, Me.TextBox170})
        Me.Table2.KeepTogether = False
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table2.Name = "Table2"
        tableGroup47.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup47.Name = "DetailGroup"
        Me.Table2.RowGroups.Add(tableGroup47)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.632286071777344R), Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R))
        Me.Table2.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.Table2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    End Sub
End Class
End Namespace
