Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    'NOTA: a procedura que se segue é necessária para o Designer de Relatórios
    'Pode modificá-la utilizando o Designer de Relatórios.
    'Não a modifique utilizando o editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()

        'TextBox606
        '
        Me.TextBox606.Name = "TextBox606"
        Me.TextBox606.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox606.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox606.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox606.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox606.Style.Color = System.Drawing.Color.Black
        Me.TextBox606.Style.Font.Name = "Arial"
        Me.TextBox606.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox606.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox606.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox606.Value = "= Fields.Al7"
        '
        'formattingRule6
        '
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("=Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule6.Style.Visible = False
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6})
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.2999999523162842R)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Notas"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0000020265579224R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.5220885276794434R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000078082084656R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000078082084656R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000015497207642R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000015497207642R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000015497207642R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000015497207642R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000015497207642R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000015497207642R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000101327896118R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0000040531158447R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.85875028371810913R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox128)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox129)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox130)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox131)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox132)
        Me.Table1.Body.SetCellContent(0, 46, Me.TextBox133)
        Me.Table1.Body.SetCellContent(0, 45, Me.TextBox134)
        Me.Table1.Body.SetCellContent(0, 44, Me.TextBox135)
        Me.Table1.Body.SetCellContent(0, 42, Me.TextBox146)
        Me.Table1.Body.SetCellContent(0, 41, Me.TextBox147)
        Me.Table1.Body.SetCellContent(0, 40, Me.TextBox148)
        Me.Table1.Body.SetCellContent(0, 39, Me.TextBox149)
        Me.Table1.Body.SetCellContent(0, 38, Me.TextBox150)
        Me.Table1.Body.SetCellContent(0, 36, Me.TextBox151)
        Me.Table1.Body.SetCellContent(0, 35, Me.TextBox152)
        Me.Table1.Body.SetCellContent(0, 34, Me.TextBox153)
        Me.Table1.Body.SetCellContent(0, 33, Me.TextBox154)
        Me.Table1.Body.SetCellContent(0, 32, Me.TextBox155)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox156)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox157)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox158)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox159)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox160)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox161)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox162)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox163)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox164)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox165)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox166)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox167)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox168)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox169)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox170)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox171)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox172)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox173)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox174)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox175)
        Me.Table1.Body.SetCellContent(0, 29, Me.TextBox176)
        Me.Table1.Body.SetCellContent(0, 30, Me.TextBox177)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox114)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox113)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox111)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox112)
        Me.Table1.Body.SetCellContent(0, 31, Me.TextBox82)
        Me.Table1.Body.SetCellContent(0, 37, Me.TextBox81)
        Me.Table1.Body.SetCellContent(0, 43, Me.TextBox80)
        group1.ReportItem = Me.TextBox178
        group2.ReportItem = Me.TextBox179
        group5.Name = "Group6"
        group5.ReportItem = Me.TextBox180
        group6.Name = "Group4"
        group6.ReportItem = Me.TextBox181
        group7.Name = "Group8"
        group7.ReportItem = Me.TextBox182
        group8.Name = "Group11"
        group8.ReportItem = Me.TextBox183
        group9.Name = "Group14"
        group9.ReportItem = Me.TextBox184
        group10.Name = "Group47"
        group10.ReportItem = Me.TextBox136
        group4.ChildGroups.Add(group5)
        group4.ChildGroups.Add(group6)
        group4.ChildGroups.Add(group7)
        group4.ChildGroups.Add(group8)
        group4.ChildGroups.Add(group9)
        group4.ChildGroups.Add(group10)
        group4.Name = "Group3"
        group4.ReportItem = Me.TextBox185
        group3.ChildGroups.Add(group4)
        group3.ReportItem = Me.TextBox186
        group13.Name = "Group5"
        group13.ReportItem = Me.TextBox230
        group14.Name = "Group10"
        group14.ReportItem = Me.TextBox234
        group15.Name = "Group15"
        group15.ReportItem = Me.TextBox242
        group16.Name = "Group18"
        group16.ReportItem = Me.TextBox248
        group17.Name = "Group21"
        group17.ReportItem = Me.TextBox252
        group18.Name = "Group48"
        group18.ReportItem = Me.TextBox137
        group12.ChildGroups.Add(group13)
        group12.ChildGroups.Add(group14)
        group12.ChildGroups.Add(group15)
        group12.ChildGroups.Add(group16)
        group12.ChildGroups.Add(group17)
        group12.ChildGroups.Add(group18)
        group12.Name = "Group2"
        group12.ReportItem = Me.TextBox438
        group11.ChildGroups.Add(group12)
        group11.Name = "Group1"
        group11.ReportItem = Me.TextBox187
        group21.Name = "Group12"
        group21.ReportItem = Me.TextBox188
        group22.Name = "Group17"
        group22.ReportItem = Me.TextBox189
        group23.Name = "Group22"
        group23.ReportItem = Me.TextBox190
        group24.Name = "Group25"
        group24.ReportItem = Me.TextBox191
        group25.Name = "Group28"
        group25.ReportItem = Me.TextBox192
        group26.Name = "Group51"
        group26.ReportItem = Me.TextBox138
        group20.ChildGroups.Add(group21)
        group20.ChildGroups.Add(group22)
        group20.ChildGroups.Add(group23)
        group20.ChildGroups.Add(group24)
        group20.ChildGroups.Add(group25)
        group20.ChildGroups.Add(group26)
        group20.Name = "Group9"
        group20.ReportItem = Me.TextBox193
        group19.ChildGroups.Add(group20)
        group19.Name = "Group7"
        group19.ReportItem = Me.TextBox194
        group29.Name = "Group19"
        group29.ReportItem = Me.TextBox195
        group30.Name = "Group24"
        group30.ReportItem = Me.TextBox196
        group31.Name = "Group29"
        group31.ReportItem = Me.TextBox197
        group32.Name = "Group32"
        group32.ReportItem = Me.TextBox198
        group33.Name = "Group35"
        group33.ReportItem = Me.TextBox199
        group34.Name = "Group52"
        group34.ReportItem = Me.TextBox140
        group28.ChildGroups.Add(group29)
        group28.ChildGroups.Add(group30)
        group28.ChildGroups.Add(group31)
        group28.ChildGroups.Add(group32)
        group28.ChildGroups.Add(group33)
        group28.ChildGroups.Add(group34)
        group28.Name = "Group16"
        group28.ReportItem = Me.TextBox200
        group27.ChildGroups.Add(group28)
        group27.Name = "Group13"
        group27.ReportItem = Me.TextBox201
        group37.Name = "Group26"
        group37.ReportItem = Me.TextBox202
        group38.Name = "Group31"
        group38.ReportItem = Me.TextBox203
        group39.Name = "Group36"
        group39.ReportItem = Me.TextBox204
        group40.Name = "Group39"
        group40.ReportItem = Me.TextBox205
        group41.Name = "Group42"
        group41.ReportItem = Me.TextBox206
        group42.Name = "Group54"
        group42.ReportItem = Me.TextBox142
        group36.ChildGroups.Add(group37)
        group36.ChildGroups.Add(group38)
        group36.ChildGroups.Add(group39)
        group36.ChildGroups.Add(group40)
        group36.ChildGroups.Add(group41)
        group36.ChildGroups.Add(group42)
        group36.Name = "Group23"
        group36.ReportItem = Me.TextBox207
        group35.ChildGroups.Add(group36)
        group35.Name = "Group20"
        group35.ReportItem = Me.TextBox208
        group45.Name = "Group33"
        group45.ReportItem = Me.TextBox209
        group46.Name = "Group38"
        group46.ReportItem = Me.TextBox210
        group47.Name = "Group43"
        group47.ReportItem = Me.TextBox211
        group48.Name = "Group46"
        group48.ReportItem = Me.TextBox212
        group49.Name = "Group49"
        group49.ReportItem = Me.TextBox213
        group50.Name = "Group57"
        group50.ReportItem = Me.TextBox144
        group44.ChildGroups.Add(group45)
        group44.ChildGroups.Add(group46)
        group44.ChildGroups.Add(group47)
        group44.ChildGroups.Add(group48)
        group44.ChildGroups.Add(group49)
        group44.ChildGroups.Add(group50)
        group44.Name = "Group30"
        group44.ReportItem = Me.TextBox214
        group43.ChildGroups.Add(group44)
        group43.Name = "Group27"
        group43.ReportItem = Me.TextBox215
        group53.Name = "Group40"
        group53.ReportItem = Me.TextBox216
        group54.Name = "Group45"
        group54.ReportItem = Me.TextBox217
        group55.Name = "Group50"
        group55.ReportItem = Me.TextBox218
        group56.Name = "Group53"
        group56.ReportItem = Me.TextBox219
        group57.Name = "Group56"
        group57.ReportItem = Me.TextBox220
        group58.Name = "Group59"
        group58.ReportItem = Me.TextBox223
        group52.ChildGroups.Add(group53)
        group52.ChildGroups.Add(group54)
        group52.ChildGroups.Add(group55)
        group52.ChildGroups.Add(group56)
        group52.ChildGroups.Add(group57)
        group52.ChildGroups.Add(group58)
        group52.Name = "Group37"
        group52.ReportItem = Me.TextBox221
        group51.ChildGroups.Add(group52)
        group51.Name = "Group34"
        group51.ReportItem = Me.TextBox222
        group59.Name = "Group55"
        group59.ReportItem = Me.TextBox239
        group60.Name = "Group58"
        group60.ReportItem = Me.TextBox250
        group61.Name = "Group61"
        group61.ReportItem = Me.TextBox254
        Me.Table1.ColumnGroups.Add(group1)
        Me.Table1.ColumnGroups.Add(group2)
        Me.Table1.ColumnGroups.Add(group3)
        Me.Table1.ColumnGroups.Add(group11)
        Me.Table1.ColumnGroups.Add(group19)
        Me.Table1.ColumnGroups.Add(group27)
        Me.Table1.ColumnGroups.Add(group35)
        Me.Table1.ColumnGroups.Add(group43)
        Me.Table1.ColumnGroups.Add(group51)
        Me.Table1.ColumnGroups.Add(group59)
        Me.Table1.ColumnGroups.Add(group60)
        Me.Table1.ColumnGroups.Add(group61)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox128, Me.TextBox129, Me.TextBox130, Me.TextBox131, Me.TextBox132, Me.TextBox133, Me.TextBox134, Me.TextBox135, Me.TextBox146, Me.TextBox147, Me.TextBox148, Me.TextBox149, Me.TextBox150, Me.TextBox151, Me.TextBox152, Me.TextBox153, Me.TextBox154, Me.TextBox155, Me.TextBox156, Me.TextBox157, Me.TextBox158, Me.TextBox159, Me.TextBox160, Me.TextBox161, Me.TextBox162, Me.TextBox163, Me.TextBox164, Me.TextBox165, Me.TextBox166, Me.TextBox167, Me.TextBox168, Me.TextBox169, Me.TextBox170, Me.TextBox171, Me.TextBox172, Me.TextBox173, Me.TextBox174, Me.TextBox175, Me.TextBox176, Me.TextBox177, Me.TextBox114, Me.TextBox113, Me.TextBox111, Me.TextBox112, Me.TextBox82, Me.TextBox81, Me.TextBox80, Me.TextBox178, Me.TextBox179, Me.TextBox186, Me.TextBox185, Me.TextBox180, Me.TextBox181, Me.TextBox182, Me.TextBox183, Me.TextBox184, Me.TextBox136, Me.TextBox187, Me.TextBox438, Me.TextBox230, Me.TextBox234, Me.TextBox242, Me.TextBox248, Me.TextBox252, Me.TextBox137, Me.TextBox194, Me.TextBox193, Me.TextBox188, Me.TextBox189, Me.TextBox190, Me.TextBox191, Me.TextBox192, Me.TextBox138, Me.TextBox201, Me.TextBox200, Me.TextBox195, Me.TextBox196, Me.TextBox197, Me.TextBox198, Me.TextBox199, Me.TextBox140, Me.TextBox208, Me.TextBox207, Me.TextBox202, Me.TextBox203, Me.TextBox204, Me.TextBox205, Me.TextBox206, Me.TextBox142, Me.TextBox215, Me.TextBox214, Me.TextBox209, Me.TextBox210, Me.TextBox211, Me.TextBox212, Me.TextBox213, Me.TextBox144, Me.TextBox222, Me.TextBox221, Me.TextBox216, Me.TextBox217, Me.TextBox218, Me.TextBox219, Me.TextBox220, Me.TextBox223, Me.TextBox239, Me.TextBox250, Me.TextBox254})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.299999862909317R))
        Me.Table1.Name = "Table1"
        group62.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group62.Name = "DetailGroup"
        Me.Table1.RowGroups.Add(group62)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.680833816528321R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
    End Sub
End Class
End Namespace
