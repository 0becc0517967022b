Namespace Relatorios.Alunos.A01C
Partial Class RelatorioA01C
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart6()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group153 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group155 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group156 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group159 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group160 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group161 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group162 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group165 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group167 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group168 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group171 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group173 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group174 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group177 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group178 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group179 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group180 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group183 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group185 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group186 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group189 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group191 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group192 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group195 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group196 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group197 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group198 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group201 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group203 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group204 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group207 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group209 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group210 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group213 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group214 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group215 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group216 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group219 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group221 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group222 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group225 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group227 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group228 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group231 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group232 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        '
        'TextBox162
        '
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.520001173019409R), Telerik.Reporting.Drawing.Unit.Cm(0.6999998092651367R))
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
        Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5034637451171875R), Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R))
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
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= Fields.TemMAisde9Disciplinas", Telerik.Reporting.FilterOperator.Equal, "fals" & _
                    "e"))
        formattingRule4.Style.Visible = False
        Me.groupFooterSection.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table4, Me.TextBox60})
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'Table4
        '
        Me.Table4.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.NotasAluno"))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4978342056274414R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.519992351531982R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200008511543274R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200008511543274R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200008511543274R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200008511543274R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200008511543274R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200008511543274R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200008511543274R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200008511543274R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200008511543274R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200015068054199R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5034626722335815R)))
        Me.Table4.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.40569430589675903R)))
        Me.Table4.Body.SetCellContent(0, 0, Me.TextBox16)
        Me.Table4.Body.SetCellContent(0, 1, Me.TextBox17)
        Me.Table4.Body.SetCellContent(0, 2, Me.TextBox18)
        Me.Table4.Body.SetCellContent(0, 3, Me.TextBox19)
        Me.Table4.Body.SetCellContent(0, 4, Me.TextBox20)
        Me.Table4.Body.SetCellContent(0, 5, Me.TextBox21)
        Me.Table4.Body.SetCellContent(0, 6, Me.TextBox22)
        Me.Table4.Body.SetCellContent(0, 7, Me.TextBox23)
        Me.Table4.Body.SetCellContent(0, 8, Me.TextBox295)
        Me.Table4.Body.SetCellContent(0, 9, Me.TextBox296)
        Me.Table4.Body.SetCellContent(0, 10, Me.TextBox297)
        Me.Table4.Body.SetCellContent(0, 11, Me.TextBox298)
        Me.Table4.Body.SetCellContent(0, 12, Me.TextBox299)
        Me.Table4.Body.SetCellContent(0, 13, Me.TextBox300)
        Me.Table4.Body.SetCellContent(0, 14, Me.TextBox301)
        Me.Table4.Body.SetCellContent(0, 15, Me.TextBox302)
        Me.Table4.Body.SetCellContent(0, 16, Me.TextBox303)
        Me.Table4.Body.SetCellContent(0, 17, Me.TextBox304)
        Me.Table4.Body.SetCellContent(0, 18, Me.TextBox305)
        Me.Table4.Body.SetCellContent(0, 19, Me.TextBox306)
        Me.Table4.Body.SetCellContent(0, 20, Me.TextBox307)
        Me.Table4.Body.SetCellContent(0, 21, Me.TextBox308)
        Me.Table4.Body.SetCellContent(0, 22, Me.TextBox309)
        Me.Table4.Body.SetCellContent(0, 23, Me.TextBox310)
        Me.Table4.Body.SetCellContent(0, 24, Me.TextBox311)
        Me.Table4.Body.SetCellContent(0, 25, Me.TextBox312)
        Me.Table4.Body.SetCellContent(0, 26, Me.TextBox313)
        Me.Table4.Body.SetCellContent(0, 27, Me.TextBox314)
        Me.Table4.Body.SetCellContent(0, 28, Me.TextBox315)
        Me.Table4.Body.SetCellContent(0, 29, Me.TextBox316)
        Me.Table4.Body.SetCellContent(0, 30, Me.TextBox317)
        Me.Table4.Body.SetCellContent(0, 31, Me.TextBox318)
        Me.Table4.Body.SetCellContent(0, 32, Me.TextBox319)
        Me.Table4.Body.SetCellContent(0, 33, Me.TextBox320)
        Me.Table4.Body.SetCellContent(0, 34, Me.TextBox321)
        Me.Table4.Body.SetCellContent(0, 35, Me.TextBox322)
        Me.Table4.Body.SetCellContent(0, 36, Me.TextBox323)
        Me.Table4.Body.SetCellContent(0, 37, Me.TextBox324)
        Me.Table4.Body.SetCellContent(0, 38, Me.TextBox325)
        Me.Table4.Body.SetCellContent(0, 39, Me.TextBox326)
        Me.Table4.Body.SetCellContent(0, 40, Me.TextBox327)
        Me.Table4.Body.SetCellContent(0, 41, Me.TextBox328)
        Me.Table4.Body.SetCellContent(0, 42, Me.TextBox329)
        Me.Table4.Body.SetCellContent(0, 43, Me.TextBox330)
        Me.Table4.Body.SetCellContent(0, 44, Me.TextBox331)
        Me.Table4.Body.SetCellContent(0, 45, Me.TextBox332)
        Me.Table4.Body.SetCellContent(0, 46, Me.TextBox333)
        Me.Table4.Body.SetCellContent(0, 47, Me.TextBox334)
        Me.Table4.Body.SetCellContent(0, 48, Me.TextBox335)
        Me.Table4.Body.SetCellContent(0, 49, Me.TextBox336)
        Me.Table4.Body.SetCellContent(0, 50, Me.TextBox337)
        tableGroup1.Name = "tableGroup"
        tableGroup1.ReportItem = Me.TextBox520
        tableGroup48.Name = "tableGroup1"
        tableGroup48.ReportItem = Me.TextBox521
        group6.Name = "group6"
        group6.ReportItem = Me.TextBox24
        group4.Name = "group4"
        group4.ReportItem = Me.TextBox291
        group3.ChildGroups.Add(group6)
        group3.ChildGroups.Add(group4)
        group3.Name = "group3"
        group3.ReportItem = Me.TextBox292
        group8.Name = "group8"
        group8.ReportItem = Me.TextBox25
        group11.Name = "group11"
        group11.ReportItem = Me.TextBox290
        group7.ChildGroups.Add(group8)
        group7.ChildGroups.Add(group11)
        group7.Name = "group7"
        group7.ReportItem = Me.TextBox293
        group14.Name = "group14"
        group14.ReportItem = Me.TextBox26
        group17.Name = "group17"
        group17.ReportItem = Me.TextBox289
        group13.ChildGroups.Add(group14)
        group13.ChildGroups.Add(group17)
        group13.Name = "group13"
        group13.ReportItem = Me.TextBox294
        tableGroup2.ChildGroups.Add(group3)
        tableGroup2.ChildGroups.Add(group7)
        tableGroup2.ChildGroups.Add(group13)
        tableGroup2.Name = "tableGroup2"
        tableGroup2.ReportItem = Me.TextBox15
        group20.Name = "group20"
        group20.ReportItem = Me.TextBox27
        group23.Name = "group23"
        group23.ReportItem = Me.TextBox288
        group19.ChildGroups.Add(group20)
        group19.ChildGroups.Add(group23)
        group19.Name = "group19"
        group19.ReportItem = Me.TextBox61
        group26.Name = "group26"
        group26.ReportItem = Me.TextBox28
        group29.Name = "group29"
        group29.ReportItem = Me.TextBox287
        group25.ChildGroups.Add(group26)
        group25.ChildGroups.Add(group29)
        group25.Name = "group25"
        group25.ReportItem = Me.TextBox69
        group5.Name = "group5"
        group5.ReportItem = Me.TextBox29
        group12.Name = "group12"
        group12.ReportItem = Me.TextBox286
        group2.ChildGroups.Add(group5)
        group2.ChildGroups.Add(group12)
        group2.Name = "group2"
        group2.ReportItem = Me.TextBox68
        group18.ChildGroups.Add(group19)
        group18.ChildGroups.Add(group25)
        group18.ChildGroups.Add(group2)
        group18.Name = "group18"
        group18.ReportItem = Me.TextBox14
        group30.Name = "group30"
        group30.ReportItem = Me.TextBox30
        group33.Name = "group33"
        group33.ReportItem = Me.TextBox285
        group16.ChildGroups.Add(group30)
        group16.ChildGroups.Add(group33)
        group16.Name = "group16"
        group16.ReportItem = Me.TextBox81
        group36.Name = "group36"
        group36.ReportItem = Me.TextBox31
        group39.Name = "group39"
        group39.ReportItem = Me.TextBox284
        group35.ChildGroups.Add(group36)
        group35.ChildGroups.Add(group39)
        group35.Name = "group35"
        group35.ReportItem = Me.TextBox70
        group42.Name = "group42"
        group42.ReportItem = Me.TextBox32
        group45.Name = "group45"
        group45.ReportItem = Me.TextBox283
        group41.ChildGroups.Add(group42)
        group41.ChildGroups.Add(group45)
        group41.Name = "group41"
        group41.ReportItem = Me.TextBox67
        group15.ChildGroups.Add(group16)
        group15.ChildGroups.Add(group35)
        group15.ChildGroups.Add(group41)
        group15.Name = "group15"
        group15.ReportItem = Me.TextBox13
        group49.Name = "group49"
        group49.ReportItem = Me.TextBox33
        group52.Name = "group52"
        group52.ReportItem = Me.TextBox282
        group47.ChildGroups.Add(group49)
        group47.ChildGroups.Add(group52)
        group47.Name = "group47"
        group47.ReportItem = Me.TextBox80
        group55.Name = "group55"
        group55.ReportItem = Me.TextBox34
        group153.Name = "group153"
        group153.ReportItem = Me.TextBox281
        group54.ChildGroups.Add(group55)
        group54.ChildGroups.Add(group153)
        group54.Name = "group54"
        group54.ReportItem = Me.TextBox71
        group156.Name = "group156"
        group156.ReportItem = Me.TextBox35
        group159.Name = "group159"
        group159.ReportItem = Me.TextBox280
        group155.ChildGroups.Add(group156)
        group155.ChildGroups.Add(group159)
        group155.Name = "group155"
        group155.ReportItem = Me.TextBox66
        group46.ChildGroups.Add(group47)
        group46.ChildGroups.Add(group54)
        group46.ChildGroups.Add(group155)
        group46.Name = "group46"
        group46.ReportItem = Me.TextBox11
        group162.Name = "group162"
        group162.ReportItem = Me.TextBox36
        group165.Name = "group165"
        group165.ReportItem = Me.TextBox204
        group161.ChildGroups.Add(group162)
        group161.ChildGroups.Add(group165)
        group161.Name = "group161"
        group161.ReportItem = Me.TextBox79
        group168.Name = "group168"
        group168.ReportItem = Me.TextBox37
        group171.Name = "group171"
        group171.ReportItem = Me.TextBox144
        group167.ChildGroups.Add(group168)
        group167.ChildGroups.Add(group171)
        group167.Name = "group167"
        group167.ReportItem = Me.TextBox72
        group174.Name = "group174"
        group174.ReportItem = Me.TextBox38
        group177.Name = "group177"
        group177.ReportItem = Me.TextBox59
        group173.ChildGroups.Add(group174)
        group173.ChildGroups.Add(group177)
        group173.Name = "group173"
        group173.ReportItem = Me.TextBox65
        group160.ChildGroups.Add(group161)
        group160.ChildGroups.Add(group167)
        group160.ChildGroups.Add(group173)
        group160.Name = "group160"
        group160.ReportItem = Me.TextBox10
        group180.Name = "group180"
        group180.ReportItem = Me.TextBox41
        group183.Name = "group183"
        group183.ReportItem = Me.TextBox58
        group179.ChildGroups.Add(group180)
        group179.ChildGroups.Add(group183)
        group179.Name = "group179"
        group179.ReportItem = Me.TextBox78
        group186.Name = "group186"
        group186.ReportItem = Me.TextBox42
        group189.Name = "group189"
        group189.ReportItem = Me.TextBox57
        group185.ChildGroups.Add(group186)
        group185.ChildGroups.Add(group189)
        group185.Name = "group185"
        group185.ReportItem = Me.TextBox73
        group192.Name = "group192"
        group192.ReportItem = Me.TextBox43
        group195.Name = "group195"
        group195.ReportItem = Me.TextBox56
        group191.ChildGroups.Add(group192)
        group191.ChildGroups.Add(group195)
        group191.Name = "group191"
        group191.ReportItem = Me.TextBox64
        group178.ChildGroups.Add(group179)
        group178.ChildGroups.Add(group185)
        group178.ChildGroups.Add(group191)
        group178.Name = "group178"
        group178.ReportItem = Me.TextBox9
        group198.Name = "group198"
        group198.ReportItem = Me.TextBox44
        group201.Name = "group201"
        group201.ReportItem = Me.TextBox55
        group197.ChildGroups.Add(group198)
        group197.ChildGroups.Add(group201)
        group197.Name = "group197"
        group197.ReportItem = Me.TextBox77
        group204.Name = "group204"
        group204.ReportItem = Me.TextBox45
        group207.Name = "group207"
        group207.ReportItem = Me.TextBox54
        group203.ChildGroups.Add(group204)
        group203.ChildGroups.Add(group207)
        group203.Name = "group203"
        group203.ReportItem = Me.TextBox74
        group210.Name = "group210"
        group210.ReportItem = Me.TextBox46
        group213.Name = "group213"
        group213.ReportItem = Me.TextBox53
        group209.ChildGroups.Add(group210)
        group209.ChildGroups.Add(group213)
        group209.Name = "group209"
        group209.ReportItem = Me.TextBox63
        group196.ChildGroups.Add(group197)
        group196.ChildGroups.Add(group203)
        group196.ChildGroups.Add(group209)
        group196.Name = "group196"
        group196.ReportItem = Me.TextBox7
        group216.Name = "group216"
        group216.ReportItem = Me.TextBox47
        group219.Name = "group219"
        group219.ReportItem = Me.TextBox52
        group215.ChildGroups.Add(group216)
        group215.ChildGroups.Add(group219)
        group215.Name = "group215"
        group215.ReportItem = Me.TextBox76
        group222.Name = "group222"
        group222.ReportItem = Me.TextBox48
        group225.Name = "group225"
        group225.ReportItem = Me.TextBox51
        group221.ChildGroups.Add(group222)
        group221.ChildGroups.Add(group225)
        group221.Name = "group221"
        group221.ReportItem = Me.TextBox75
        group228.Name = "group228"
        group228.ReportItem = Me.TextBox49
        group231.Name = "group231"
        group231.ReportItem = Me.TextBox50
        group227.ChildGroups.Add(group228)
        group227.ChildGroups.Add(group231)
        group227.Name = "group227"
        group227.ReportItem = Me.TextBox62
        group214.ChildGroups.Add(group215)
        group214.ChildGroups.Add(group221)
        group214.ChildGroups.Add(group227)
        group214.Name = "group214"
        group214.ReportItem = Me.TextBox6
        group232.Name = "group232"
        group232.ReportItem = Me.TextBox2
        Me.Table4.ColumnGroups.Add(tableGroup1)
        Me.Table4.ColumnGroups.Add(tableGroup48)
        Me.Table4.ColumnGroups.Add(tableGroup2)
        Me.Table4.ColumnGroups.Add(group18)
        Me.Table4.ColumnGroups.Add(group15)
        Me.Table4.ColumnGroups.Add(group46)
        Me.Table4.ColumnGroups.Add(group160)
        Me.Table4.ColumnGroups.Add(group178)
        Me.Table4.ColumnGroups.Add(group196)
        Me.Table4.ColumnGroups.Add(group214)
        Me.Table4.ColumnGroups.Add(group232)
        Me.Table4.ColumnHeadersPrintOnEveryPage = True
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.TemMAisde9Disciplinas", Telerik.Reporting.FilterOperator.Equal, "fals" & _
                    "e"))
        formattingRule1.Style.Visible = False
        Me.Table4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.Table4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox295, Me.TextBox296, Me.TextBox297, Me.TextBox298, Me.TextBox299, Me.TextBox300, Me.TextBox301, Me.TextBox302, Me.TextBox303, Me.TextBox304, Me.TextBox305, Me.TextBox306, Me.TextBox307, Me.TextBox308, Me.TextBox309, Me.TextBox310, Me.TextBox311, Me.TextBox312, Me.TextBox313, Me.TextBox314, Me.TextBox315, Me.TextBox316, Me.TextBox317, Me.TextBox318, Me.TextBox319, Me.TextBox320, Me.TextBox321, Me.TextBox322, Me.TextBox323, Me.TextBox324, Me.TextBox325, Me.TextBox326, Me.TextBox327, Me.TextBox328, Me.TextBox329, Me.TextBox330, Me.TextBox331, Me.TextBox332, Me.TextBox333, Me.TextBox334, Me.TextBox335, Me.TextBox336, Me.TextBox337, Me.TextBox520, Me.TextBox521, Me.TextBox15, Me.TextBox292, Me.TextBox24, Me.TextBox291, Me.TextBox293, Me.TextBox25, Me.TextBox290, Me.TextBox294, Me.TextBox26, Me.TextBox289, Me.TextBox14, Me.TextBox61, Me.TextBox27, Me.TextBox288, Me.TextBox69, Me.TextBox28, Me.TextBox287, Me.TextBox68, Me.TextBox29, Me.TextBox286, Me.TextBox13, Me.TextBox81, Me.TextBox30, Me.TextBox285, Me.TextBox70, Me.TextBox31, Me.TextBox284, Me.TextBox67, Me.TextBox32, Me.TextBox283, Me.TextBox11, Me.TextBox80, Me.TextBox33, Me.TextBox282, Me.TextBox71, Me.TextBox34, Me.TextBox281, Me.TextBox66, Me.TextBox35, Me.TextBox280, Me.TextBox10, Me.TextBox79, Me.TextBox36, Me.TextBox204, Me.TextBox72, Me.TextBox37, Me.TextBox144, Me.TextBox65, Me.TextBox38, Me.TextBox59, Me.TextBox9, Me.TextBox78, Me.TextBox41, Me.TextBox58, Me.TextBox73, Me.TextBox42, Me.TextBox57, Me.TextBox64, Me.TextBox43, Me.TextBox56, Me.TextBox7, Me.TextBox77, Me.TextBox44, Me.TextBox55, Me.TextBox74, Me.TextBox45, Me.TextBox54, Me.TextBox63, Me.TextBox46, Me.TextBox53, Me.TextBox6, Me.TextBox76, Me.TextBox47, Me.TextBox52, Me.TextBox75, Me.TextBox48, Me.TextBox51, Me.TextBox62, Me.TextBox49, Me.TextBox50, Me.TextBox2})
        Me.Table4.KeepTogether = False
        Me.Table4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table4.Name = "Table4"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table4.RowGroups.Add(detailTableGroup)
        Me.Table4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.68134307861328R), Telerik.Reporting.Drawing.Unit.Cm(1.9056947231292725R))
        Me.Table4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox16
        '
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule2.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule2.Style.Color = System.Drawing.Color.Navy
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule3.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2, formattingRule3})
        Me.TextBox16.KeepTogether = False
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.497835636138916R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox16.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox16.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "=Fields.NumeroMatricula"
        '
        'TextBox17
        '
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule5.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule5.Style.Color = System.Drawing.Color.Navy
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule6.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5, formattingRule6})
        Me.TextBox17.KeepTogether = False
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.519999980926514R), Telerik.Reporting.Drawing.Unit.Cm(0.40569430589675903R))
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox17.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "=Fields.NomeAluno"
    End Sub
End Class
End Namespace
