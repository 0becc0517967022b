Namespace Relatorios.Alunos.EB084
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart5()
        Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        Me.TextBox58.Format = "{0:0.00}"
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1775778532028198R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox58.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox58.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox58.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox58.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.Color = System.Drawing.Color.Black
        Me.TextBox58.Style.Font.Bold = False
        Me.TextBox58.Style.Font.Name = "Tahoma"
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.Value = "= Fields.TotalH"
        formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule7.Style.Color = System.Drawing.Color.Navy
        formattingRule7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7})
        Me.TextBox38.Format = "{0:N0}"
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8523535132408142R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox38.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox38.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox38.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.Color = System.Drawing.Color.Black
        Me.TextBox38.Style.Font.Bold = False
        Me.TextBox38.Style.Font.Name = "Tahoma"
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "= Fields.TotalD"
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010002215276472267R), Telerik.Reporting.Drawing.Unit.Cm(1.4003005027770996R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R))
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Value = " "
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoCentral, Me.txtNomeEscola, Me.Shape2, Me.Shape1})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700101852416992R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.5677082538604736R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700101852416992R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        formattingRule8.Filters.Add(New Telerik.Reporting.Filter("=Fields.Maisde11", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule8.Style.Visible = False
        Me.detail.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8})
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7996995449066162R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox183, Me.Table2})
        Me.detail.Name = "detail"
        Me.TextBox183.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.6001001596450806R))
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.19959940016269684R))
        Me.TextBox183.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox183.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox183.Value = " "
        Me.Table2.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "=Fields.Tempos")})
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.99168926477432251R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.1498894691467285R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.69952255487442017R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.69952255487442017R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.69952279329299927R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.69952279329299927R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.69952279329299927R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.69952279329299927R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.69952279329299927R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.69952291250228882R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.69952291250228882R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.69952279329299927R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.69952285289764404R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79945486783981323R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1775777339935303R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8258947730064392R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox8)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox17)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox18)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox19)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox20)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox32)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox33)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox34)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox35)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox37)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox40)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox41)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox42)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox43)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox44)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox45)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox46)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox47)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox48)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox49)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox50)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox51)
        Me.Table2.Body.SetCellContent(0, 22, Me.TextBox52)
        Me.Table2.Body.SetCellContent(0, 23, Me.TextBox53)
        Me.Table2.Body.SetCellContent(0, 24, Me.TextBox54)
        Me.Table2.Body.SetCellContent(0, 25, Me.TextBox55)
        Me.Table2.Body.SetCellContent(0, 26, Me.TextBox56)
        tableGroup9.ReportItem = Me.TextBox65
        tableGroup10.ReportItem = Me.TextBox66
        tableGroup13.Name = "Group5"
        tableGroup13.ReportItem = Me.TextBox67
        tableGroup14.Name = "Group7"
        tableGroup14.ReportItem = Me.TextBox68
        tableGroup12.ChildGroups.Add(tableGroup13)
        tableGroup12.ChildGroups.Add(tableGroup14)
        tableGroup12.Name = "Group4"
        tableGroup12.ReportItem = Me.TextBox69
        tableGroup17.Name = "Group11"
        tableGroup17.ReportItem = Me.TextBox70
        tableGroup18.Name = "Group9"
        tableGroup18.ReportItem = Me.TextBox71
        tableGroup16.ChildGroups.Add(tableGroup17)
        tableGroup16.ChildGroups.Add(tableGroup18)
        tableGroup16.Name = "Group10"
        tableGroup16.ReportItem = Me.TextBox72
        tableGroup21.Name = "Group13"
        tableGroup21.ReportItem = Me.TextBox91
        tableGroup22.Name = "Group15"
        tableGroup22.ReportItem = Me.TextBox92
        tableGroup20.ChildGroups.Add(tableGroup21)
        tableGroup20.ChildGroups.Add(tableGroup22)
        tableGroup20.Name = "Group12"
        tableGroup20.ReportItem = Me.TextBox93
        tableGroup25.Name = "Group17"
        tableGroup25.ReportItem = Me.TextBox94
        tableGroup26.Name = "Group19"
        tableGroup26.ReportItem = Me.TextBox96
        tableGroup24.ChildGroups.Add(tableGroup25)
        tableGroup24.ChildGroups.Add(tableGroup26)
        tableGroup24.Name = "Group16"
        tableGroup24.ReportItem = Me.TextBox98
        tableGroup29.Name = "Group21"
        tableGroup29.ReportItem = Me.TextBox99
        tableGroup30.Name = "Group23"
        tableGroup30.ReportItem = Me.TextBox102
        tableGroup28.ChildGroups.Add(tableGroup29)
        tableGroup28.ChildGroups.Add(tableGroup30)
        tableGroup28.Name = "Group20"
        tableGroup28.ReportItem = Me.TextBox103
        tableGroup33.Name = "Group25"
        tableGroup33.ReportItem = Me.TextBox111
        tableGroup34.Name = "Group27"
        tableGroup34.ReportItem = Me.TextBox112
        tableGroup32.ChildGroups.Add(tableGroup33)
        tableGroup32.ChildGroups.Add(tableGroup34)
        tableGroup32.Name = "Group24"
        tableGroup32.ReportItem = Me.TextBox113
        tableGroup37.Name = "Group29"
        tableGroup37.ReportItem = Me.TextBox114
        tableGroup38.Name = "Group2"
        tableGroup38.ReportItem = Me.TextBox115
        tableGroup36.ChildGroups.Add(tableGroup37)
        tableGroup36.ChildGroups.Add(tableGroup38)
        tableGroup36.Name = "Group28"
        tableGroup36.ReportItem = Me.TextBox116
        tableGroup40.Name = "Group3"
        tableGroup40.ReportItem = Me.TextBox117
        tableGroup41.Name = "Group8"
        tableGroup41.ReportItem = Me.TextBox119
        tableGroup39.ChildGroups.Add(tableGroup40)
        tableGroup39.ChildGroups.Add(tableGroup41)
        tableGroup39.Name = "Group1"
        tableGroup39.ReportItem = Me.TextBox120
        tableGroup43.Name = "Group18"
        tableGroup43.ReportItem = Me.TextBox121
        tableGroup44.Name = "Group22"
        tableGroup44.ReportItem = Me.TextBox122
        tableGroup42.ChildGroups.Add(tableGroup43)
        tableGroup42.ChildGroups.Add(tableGroup44)
        tableGroup42.Name = "Group14"
        tableGroup42.ReportItem = Me.TextBox123
        tableGroup46.Name = "Group26"
        tableGroup46.ReportItem = Me.TextBox124
        tableGroup47.Name = "Group31"
        tableGroup47.ReportItem = Me.TextBox125
        tableGroup45.ChildGroups.Add(tableGroup46)
        tableGroup45.ChildGroups.Add(tableGroup47)
        tableGroup45.Name = "Group6"
        tableGroup45.ReportItem = Me.TextBox126
        tableGroup49.Name = "Group32"
        tableGroup49.ReportItem = Me.TextBox128
        tableGroup50.Name = "Group34"
        tableGroup50.ReportItem = Me.TextBox129
        tableGroup48.ChildGroups.Add(tableGroup49)
        tableGroup48.ChildGroups.Add(tableGroup50)
        tableGroup48.Name = "Group30"
        tableGroup48.ReportItem = Me.TextBox130
        tableGroup52.Name = "Group47"
        tableGroup52.ReportItem = Me.TextBox131
        tableGroup53.Name = "Group49"
        tableGroup53.ReportItem = Me.TextBox132
        tableGroup54.Name = "group1"
        tableGroup54.ReportItem = Me.TextBox134
        tableGroup51.ChildGroups.Add(tableGroup52)
        tableGroup51.ChildGroups.Add(tableGroup53)
        tableGroup51.ChildGroups.Add(tableGroup54)
        tableGroup51.Name = "Group45"
        tableGroup51.ReportItem = Me.TextBox133
        Me.Table2.ColumnGroups.Add(tableGroup9)
        Me.Table2.ColumnGroups.Add(tableGroup10)
        Me.Table2.ColumnGroups.Add(tableGroup12)
        Me.Table2.ColumnGroups.Add(tableGroup16)
        Me.Table2.ColumnGroups.Add(tableGroup20)
        Me.Table2.ColumnGroups.Add(tableGroup24)
        Me.Table2.ColumnGroups.Add(tableGroup28)
        Me.Table2.ColumnGroups.Add(tableGroup32)
        Me.Table2.ColumnGroups.Add(tableGroup36)
        Me.Table2.ColumnGroups.Add(tableGroup39)
        Me.Table2.ColumnGroups.Add(tableGroup42)
        Me.Table2.ColumnGroups.Add(tableGroup45)
        Me.Table2.ColumnGroups.Add(tableGroup48)
        Me.Table2.ColumnGroups.Add(tableGroup51)
        Me.Table2.ColumnHeadersPrintOnEveryPage = True
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox8, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox37, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox65, Me.TextBox66, Me.TextBox69, Me.TextBox67, Me.TextBox68, Me.TextBox72, Me.TextBox70, Me.TextBox71, Me.TextBox93, Me.TextBox91, Me.TextBox92, Me.TextBox98, Me.TextBox94, Me.TextBox96, Me.TextBox103, Me.TextBox99, Me.TextBox102, Me.TextBox113, Me.TextBox111, Me.TextBox112, Me.TextBox116, Me.TextBox114, Me.TextBox115, Me.TextBox120, Me.TextBox117, Me.TextBox119, Me.TextBox123, Me.TextBox121, Me.TextBox122, Me.TextBox126, Me.TextBox124, Me.TextBox125, Me.TextBox130, Me.TextBox128, Me.TextBox129, Me.TextBox133, Me.TextBox131, Me.TextBox132, Me.TextBox134})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.019162267446517944R), Telerik.Reporting.Drawing.Unit.Cm(0.19984970986843109R))
        Me.Table2.Name = "Table2"
        tableGroup55.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup55.Name = "DetailGroup"
        Me.Table2.RowGroups.Add(tableGroup55)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.661676406860352R), Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R))
    End Sub

End Class
End Namespace
