Namespace Relatorios.Alunos.A01D
Partial Public Class RelatorioA01D
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart3()
        Dim formattingRule110 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule96 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim detailTableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule68 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule69 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()

        '
        'TextBox258
        '
        Me.TextBox258.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox258.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox258.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox258.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox258.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox258.Style.Color = System.Drawing.Color.Navy
        Me.TextBox258.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox258.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox258.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox258.Value = "=Fields.Disciplina7"
        '
        'TextBox181
        '
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8400000333786011R), Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R))
        Me.TextBox181.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox181.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox181.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox181.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox181.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox181.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox181.Style.Color = System.Drawing.Color.Navy
        Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox181.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox181.Value = "C"
        '
        'TextBox197
        '
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8400000333786011R), Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R))
        Me.TextBox197.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox197.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox197.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox197.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox197.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox197.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox197.Style.Color = System.Drawing.Color.Navy
        Me.TextBox197.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox197.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox197.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox197.Value = "P"
        '
        'TextBox193
        '
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8399999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R))
        Me.TextBox193.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox193.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox193.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox193.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox193.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox193.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox193.Style.Color = System.Drawing.Color.Navy
        Me.TextBox193.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox193.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox193.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox193.Value = "N"
        '
        'TextBox162
        '
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5200002193450928R), Telerik.Reporting.Drawing.Unit.Cm(1.0002003908157349R))
        Me.TextBox162.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox162.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox162.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox162.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox162.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox162.Style.Color = System.Drawing.Color.Navy
        Me.TextBox162.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox162.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox162.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox162.Value = "=Fields.Disciplina8"
        '
        'TextBox147
        '
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.506771206855774R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox147.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox147.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox147.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox147.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox147.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox147.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox147.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox147.Style.Color = System.Drawing.Color.Navy
        Me.TextBox147.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox147.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox147.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox147.StyleName = ""
        Me.TextBox147.Value = "Nº Proc."
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0999999046325684R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox1})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.4590277373790741R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.993609428405762R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Color = System.Drawing.Color.White
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "=  Fields.NomeCurso"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.597769110934678E-08R), Telerik.Reporting.Drawing.Unit.Cm(1.2462117671966553R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.900000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Color = System.Drawing.Color.Navy
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "{Fields.AnoLetivo} - {Fields.Periodo}.º Periodo / {Fields.Ano} {Fields.Turma}"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.900199890136719R), Telerik.Reporting.Drawing.Unit.Cm(1.2462117671966553R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.Color = System.Drawing.Color.Black
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.NomeEscola"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.000300407409668R), Telerik.Reporting.Drawing.Unit.Cm(0.4590277373790741R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.6997013092041R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.Color = System.Drawing.Color.White
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Propostas de avaliação (critérios de avaliação e professor) e nota final"
        '
        'formattingRule110
        '
        formattingRule110.Filters.Add(New Telerik.Reporting.Filter("= Fields.TemMAisde9Disciplinas", Telerik.Reporting.FilterOperator.Equal, "f" & _
                    "alse"))
        formattingRule110.Style.Visible = False
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule110})
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.3000001907348633R)
        Me.groupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1, Me.TextBox215})
        Me.groupFooterSection1.Name = "groupFooterSection1"
        '
        'Table1
        '
        Me.Table1.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "= Fields.NotasAluno")})
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4978348016738892R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.519996643066406R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.506770133972168R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4056948721408844R)))
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox2)
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox24)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox25)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox34)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox35)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox36)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox37)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox38)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox41)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox42)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox43)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox44)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox45)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox46)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox47)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox48)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox49)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox50)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox51)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox52)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox53)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox54)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox55)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox56)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox57)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox58)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox59)
        tableGroup10.Name = "tableGroup"
        tableGroup10.ReportItem = Me.TextBox60
        tableGroup18.Name = "tableGroup1"
        tableGroup18.ReportItem = Me.TextBox61
        group14.Name = "group9"
        group14.ReportItem = Me.TextBox158
        group15.Name = "group21"
        group15.ReportItem = Me.TextBox159
        group20.Name = "group24"
        group20.ReportItem = Me.TextBox160
        tableGroup26.ChildGroups.Add(group14)
        tableGroup26.ChildGroups.Add(group15)
        tableGroup26.ChildGroups.Add(group20)
        tableGroup26.Name = "group1"
        tableGroup26.ReportItem = Me.TextBox164
        group27.Name = "group28"
        group27.ReportItem = Me.TextBox165
        group34.Name = "group32"
        group34.ReportItem = Me.TextBox166
        group40.Name = "group40"
        group40.ReportItem = Me.TextBox169
        tableGroup8.ChildGroups.Add(group27)
        tableGroup8.ChildGroups.Add(group34)
        tableGroup8.ChildGroups.Add(group40)
        tableGroup8.Name = "group27"
        tableGroup8.ReportItem = Me.TextBox171
        tableGroup2.Name = "group37"
        tableGroup2.ReportItem = Me.TextBox174
        tableGroup3.Name = "group44"
        tableGroup3.ReportItem = Me.TextBox175
        tableGroup4.Name = "group50"
        tableGroup4.ReportItem = Me.TextBox177
        tableGroup5.ChildGroups.Add(tableGroup2)
        tableGroup5.ChildGroups.Add(tableGroup3)
        tableGroup5.ChildGroups.Add(tableGroup4)
        tableGroup5.Name = "group34"
        tableGroup5.ReportItem = Me.TextBox178
        tableGroup6.Name = "group53"
        tableGroup6.ReportItem = Me.TextBox180
        tableGroup7.Name = "group57"
        tableGroup7.ReportItem = Me.TextBox182
        group41.Name = "group59"
        group41.ReportItem = Me.TextBox183
        group8.ChildGroups.Add(tableGroup6)
        group8.ChildGroups.Add(tableGroup7)
        group8.ChildGroups.Add(group41)
        group8.Name = "group51"
        group8.ReportItem = Me.TextBox184
        group16.Name = "group61"
        group16.ReportItem = Me.TextBox185
        group17.Name = "group31"
        group17.ReportItem = Me.TextBox186
        group18.Name = "group43"
        group18.ReportItem = Me.TextBox188
        group19.ChildGroups.Add(group16)
        group19.ChildGroups.Add(group17)
        group19.ChildGroups.Add(group18)
        group19.Name = "group10"
        group19.ReportItem = Me.TextBox190
        group25.Name = "group56"
        group25.ReportItem = Me.TextBox191
        group3.Name = "group38"
        group3.ReportItem = Me.TextBox194
        group2.Name = "group60"
        group2.ReportItem = Me.TextBox196
        group4.ChildGroups.Add(group25)
        group4.ChildGroups.Add(group3)
        group4.ChildGroups.Add(group2)
        group4.Name = "group48"
        group4.ReportItem = Me.TextBox198
        group5.Name = "group63"
        group5.ReportItem = Me.TextBox199
        group6.Name = "group65"
        group6.ReportItem = Me.TextBox200
        group23.Name = "group58"
        group23.ReportItem = Me.TextBox202
        group7.ChildGroups.Add(group5)
        group7.ChildGroups.Add(group6)
        group7.ChildGroups.Add(group23)
        group7.Name = "group62"
        group7.ReportItem = Me.TextBox204
        group29.Name = "group69"
        group29.ReportItem = Me.TextBox206
        group21.Name = "group67"
        group21.ReportItem = Me.TextBox210
        group22.Name = "group64"
        group22.ReportItem = Me.TextBox211
        group9.ChildGroups.Add(group29)
        group9.ChildGroups.Add(group21)
        group9.ChildGroups.Add(group22)
        group9.Name = "group68"
        group9.ReportItem = Me.TextBox212
        group10.Name = "group232"
        group10.ReportItem = Me.TextBox214
        Me.Table1.ColumnGroups.Add(tableGroup10)
        Me.Table1.ColumnGroups.Add(tableGroup18)
        Me.Table1.ColumnGroups.Add(tableGroup26)
        Me.Table1.ColumnGroups.Add(tableGroup8)
        Me.Table1.ColumnGroups.Add(tableGroup5)
        Me.Table1.ColumnGroups.Add(group8)
        Me.Table1.ColumnGroups.Add(group19)
        Me.Table1.ColumnGroups.Add(group4)
        Me.Table1.ColumnGroups.Add(group7)
        Me.Table1.ColumnGroups.Add(group9)
        Me.Table1.ColumnGroups.Add(group10)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        formattingRule96.Filters.Add(New Telerik.Reporting.Filter("= Fields.TemMAisde9Disciplinas", Telerik.Reporting.FilterOperator.Equal, "f" & _
                    "alse"))
        formattingRule96.Style.Visible = False
        Me.Table1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule96})
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox24, Me.TextBox25, Me.TextBox34, Me.TextBox35, Me.TextBox36, Me.TextBox37, Me.TextBox38, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.TextBox61, Me.TextBox164, Me.TextBox158, Me.TextBox159, Me.TextBox160, Me.TextBox171, Me.TextBox165, Me.TextBox166, Me.TextBox169, Me.TextBox178, Me.TextBox174, Me.TextBox175, Me.TextBox177, Me.TextBox184, Me.TextBox180, Me.TextBox182, Me.TextBox183, Me.TextBox190, Me.TextBox185, Me.TextBox186, Me.TextBox188, Me.TextBox198, Me.TextBox191, Me.TextBox194, Me.TextBox196, Me.TextBox204, Me.TextBox199, Me.TextBox200, Me.TextBox202, Me.TextBox212, Me.TextBox206, Me.TextBox210, Me.TextBox211, Me.TextBox214})
        Me.Table1.KeepTogether = False
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table1.Name = "Table1"
        detailTableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup1.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailTableGroup1)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.684602737426758R), Telerik.Reporting.Drawing.Unit.Cm(1.9056956768035889R))
        Me.Table1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'formattingRule68
        '
        formattingRule68.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule68.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule68.Style.Color = System.Drawing.Color.Navy
        '
        'formattingRule69
        '
        formattingRule69.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule69.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule69.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox2
        '
        Me.TextBox2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule68, formattingRule69})
        Me.TextBox2.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox2.KeepTogether = False
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.506771206855774R), Telerik.Reporting.Drawing.Unit.Cm(0.40569445490837097R))
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.StyleName = ""
        Me.TextBox2.Value = "=Fields.NumeroProcesso"
        '
        'TextBox24
        '
        Me.TextBox24.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule68, formattingRule69})
        Me.TextBox24.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox24.KeepTogether = False
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.497835636138916R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox24.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox24.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "=Fields.NumeroMatricula"
        '
        'TextBox25
        '
        Me.TextBox25.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule68, formattingRule69})
        Me.TextBox25.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox25.KeepTogether = False
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.519999980926514R), Telerik.Reporting.Drawing.Unit.Cm(0.40569430589675903R))
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox25.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox25.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "=Fields.NomeAluno"
    End Sub
End Class
End Namespace
