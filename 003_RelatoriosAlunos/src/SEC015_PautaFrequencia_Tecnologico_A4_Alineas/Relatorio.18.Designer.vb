Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart21()
        Dim formattingRule1 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim group28 As New Telerik.Reporting.TableGroup()
        Dim group29 As New Telerik.Reporting.TableGroup()
        Dim group30 As New Telerik.Reporting.TableGroup()
        Dim group31 As New Telerik.Reporting.TableGroup()
        Dim group32 As New Telerik.Reporting.TableGroup()
        Dim group33 As New Telerik.Reporting.TableGroup()
        Dim group34 As New Telerik.Reporting.TableGroup()
        Dim group35 As New Telerik.Reporting.TableGroup()
        Dim group36 As New Telerik.Reporting.TableGroup()
        Dim group37 As New Telerik.Reporting.TableGroup()
        Dim group38 As New Telerik.Reporting.TableGroup()
        Dim group39 As New Telerik.Reporting.TableGroup()
        Dim group40 As New Telerik.Reporting.TableGroup()
        Dim group41 As New Telerik.Reporting.TableGroup()
        Dim group42 As New Telerik.Reporting.TableGroup()
        Dim group43 As New Telerik.Reporting.TableGroup()
        Dim group44 As New Telerik.Reporting.TableGroup()
        Dim group45 As New Telerik.Reporting.TableGroup()
        Dim group46 As New Telerik.Reporting.TableGroup()
        Dim group47 As New Telerik.Reporting.TableGroup()
        Dim group48 As New Telerik.Reporting.TableGroup()
        Dim group49 As New Telerik.Reporting.TableGroup()
        Dim group50 As New Telerik.Reporting.TableGroup()
        Dim group51 As New Telerik.Reporting.TableGroup()
        Dim group52 As New Telerik.Reporting.TableGroup()
        Dim group53 As New Telerik.Reporting.TableGroup()
        Dim group54 As New Telerik.Reporting.TableGroup()
        Dim group55 As New Telerik.Reporting.TableGroup()
        Dim group56 As New Telerik.Reporting.TableGroup()
        Dim group57 As New Telerik.Reporting.TableGroup()
        Dim group58 As New Telerik.Reporting.TableGroup()
        Dim group59 As New Telerik.Reporting.TableGroup()
        Dim group60 As New Telerik.Reporting.TableGroup()
        Dim group61 As New Telerik.Reporting.TableGroup()
        Dim group62 As New Telerik.Reporting.TableGroup()
        Dim group63 As New Telerik.Reporting.TableGroup()
        Dim group64 As New Telerik.Reporting.TableGroup()
        Dim group65 As New Telerik.Reporting.TableGroup()
        Dim group66 As New Telerik.Reporting.TableGroup()
        Dim group67 As New Telerik.Reporting.TableGroup()
        Dim group68 As New Telerik.Reporting.TableGroup()
        Dim group69 As New Telerik.Reporting.TableGroup()
        Dim group70 As New Telerik.Reporting.TableGroup()
        Dim group71 As New Telerik.Reporting.TableGroup()
        Dim group72 As New Telerik.Reporting.TableGroup()
        Dim group73 As New Telerik.Reporting.TableGroup()
        Dim group74 As New Telerik.Reporting.TableGroup()
        Dim group75 As New Telerik.Reporting.TableGroup()
        Dim group76 As New Telerik.Reporting.TableGroup()
        Dim group77 As New Telerik.Reporting.TableGroup()
        Dim group78 As New Telerik.Reporting.TableGroup()
        Dim group79 As New Telerik.Reporting.TableGroup()
        Dim group80 As New Telerik.Reporting.TableGroup()
        Dim group81 As New Telerik.Reporting.TableGroup()
        Dim group82 As New Telerik.Reporting.TableGroup()
        Dim group83 As New Telerik.Reporting.TableGroup()
        Dim group84 As New Telerik.Reporting.TableGroup()
        Dim group85 As New Telerik.Reporting.TableGroup()
        Dim group86 As New Telerik.Reporting.TableGroup()
        Dim group87 As New Telerik.Reporting.TableGroup()
        Dim group88 As New Telerik.Reporting.TableGroup()
        Dim group89 As New Telerik.Reporting.TableGroup()
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox58.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox58.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox58.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.Color = System.Drawing.Color.Black
        Me.TextBox58.Style.Font.Name = "Arial"
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.Value = "= Fields.Al7"
        '
        'formattingRule1
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("=Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule1.Style.Visible = False
        '
        'GroupFooterSection3
        '
        Me.GroupFooterSection3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.GroupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(2.200000762939453R)
        Me.GroupFooterSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table4})
        Me.GroupFooterSection3.Name = "GroupFooterSection3"
        '
        'Table4
        '
        Me.Table4.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Notas"))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0000020265579224R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.522090435028076R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000078082084656R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000078082084656R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5000010132789612R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0000040531158447R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8587502241134644R)))
        Me.Table4.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table4.Body.SetCellContent(0, 0, Me.TextBox343)
        Me.Table4.Body.SetCellContent(0, 1, Me.TextBox344)
        Me.Table4.Body.SetCellContent(0, 2, Me.TextBox345)
        Me.Table4.Body.SetCellContent(0, 3, Me.TextBox346)
        Me.Table4.Body.SetCellContent(0, 4, Me.TextBox347)
        Me.Table4.Body.SetCellContent(0, 46, Me.TextBox348)
        Me.Table4.Body.SetCellContent(0, 45, Me.TextBox349)
        Me.Table4.Body.SetCellContent(0, 44, Me.TextBox350)
        Me.Table4.Body.SetCellContent(0, 42, Me.TextBox351)
        Me.Table4.Body.SetCellContent(0, 41, Me.TextBox352)
        Me.Table4.Body.SetCellContent(0, 40, Me.TextBox353)
        Me.Table4.Body.SetCellContent(0, 39, Me.TextBox354)
        Me.Table4.Body.SetCellContent(0, 38, Me.TextBox355)
        Me.Table4.Body.SetCellContent(0, 36, Me.TextBox356)
        Me.Table4.Body.SetCellContent(0, 35, Me.TextBox357)
        Me.Table4.Body.SetCellContent(0, 34, Me.TextBox358)
        Me.Table4.Body.SetCellContent(0, 33, Me.TextBox359)
        Me.Table4.Body.SetCellContent(0, 32, Me.TextBox360)
        Me.Table4.Body.SetCellContent(0, 5, Me.TextBox361)
        Me.Table4.Body.SetCellContent(0, 6, Me.TextBox362)
        Me.Table4.Body.SetCellContent(0, 8, Me.TextBox363)
        Me.Table4.Body.SetCellContent(0, 9, Me.TextBox364)
        Me.Table4.Body.SetCellContent(0, 10, Me.TextBox365)
        Me.Table4.Body.SetCellContent(0, 11, Me.TextBox366)
        Me.Table4.Body.SetCellContent(0, 12, Me.TextBox367)
        Me.Table4.Body.SetCellContent(0, 14, Me.TextBox368)
        Me.Table4.Body.SetCellContent(0, 15, Me.TextBox369)
        Me.Table4.Body.SetCellContent(0, 16, Me.TextBox370)
        Me.Table4.Body.SetCellContent(0, 17, Me.TextBox371)
        Me.Table4.Body.SetCellContent(0, 18, Me.TextBox372)
        Me.Table4.Body.SetCellContent(0, 20, Me.TextBox373)
        Me.Table4.Body.SetCellContent(0, 21, Me.TextBox374)
        Me.Table4.Body.SetCellContent(0, 22, Me.TextBox375)
        Me.Table4.Body.SetCellContent(0, 23, Me.TextBox376)
        Me.Table4.Body.SetCellContent(0, 24, Me.TextBox377)
        Me.Table4.Body.SetCellContent(0, 26, Me.TextBox378)
        Me.Table4.Body.SetCellContent(0, 27, Me.TextBox379)
        Me.Table4.Body.SetCellContent(0, 28, Me.TextBox380)
        Me.Table4.Body.SetCellContent(0, 29, Me.TextBox381)
        Me.Table4.Body.SetCellContent(0, 30, Me.TextBox382)
        Me.Table4.Body.SetCellContent(0, 7, Me.TextBox383)
        Me.Table4.Body.SetCellContent(0, 13, Me.TextBox384)
        Me.Table4.Body.SetCellContent(0, 19, Me.TextBox385)
        Me.Table4.Body.SetCellContent(0, 25, Me.TextBox386)
        Me.Table4.Body.SetCellContent(0, 31, Me.TextBox387)
        Me.Table4.Body.SetCellContent(0, 37, Me.TextBox388)
        Me.Table4.Body.SetCellContent(0, 43, Me.TextBox389)
        group28.ReportItem = Me.TextBox390
        group29.ReportItem = Me.TextBox391
        group32.Name = "Group6"
        group32.ReportItem = Me.TextBox392
        group33.Name = "Group4"
        group33.ReportItem = Me.TextBox393
        group34.Name = "Group8"
        group34.ReportItem = Me.TextBox394
        group35.Name = "Group11"
        group35.ReportItem = Me.TextBox395
        group36.Name = "Group14"
        group36.ReportItem = Me.TextBox396
        group37.Name = "Group47"
        group37.ReportItem = Me.TextBox397
        group31.ChildGroups.Add(group32)
        group31.ChildGroups.Add(group33)
        group31.ChildGroups.Add(group34)
        group31.ChildGroups.Add(group35)
        group31.ChildGroups.Add(group36)
        group31.ChildGroups.Add(group37)
        group31.Name = "Group3"
        group31.ReportItem = Me.TextBox398
        group30.ChildGroups.Add(group31)
        group30.ReportItem = Me.TextBox399
        group40.Name = "Group5"
        group40.ReportItem = Me.TextBox400
        group41.Name = "Group10"
        group41.ReportItem = Me.TextBox401
        group42.Name = "Group15"
        group42.ReportItem = Me.TextBox402
        group43.Name = "Group18"
        group43.ReportItem = Me.TextBox403
        group44.Name = "Group21"
        group44.ReportItem = Me.TextBox404
        group45.Name = "Group48"
        group45.ReportItem = Me.TextBox405
        group39.ChildGroups.Add(group40)
        group39.ChildGroups.Add(group41)
        group39.ChildGroups.Add(group42)
        group39.ChildGroups.Add(group43)
        group39.ChildGroups.Add(group44)
        group39.ChildGroups.Add(group45)
        group39.Name = "Group2"
        group39.ReportItem = Me.TextBox406
        group38.ChildGroups.Add(group39)
        group38.Name = "Group1"
        group38.ReportItem = Me.TextBox407
        group48.Name = "Group12"
        group48.ReportItem = Me.TextBox408
        group49.Name = "Group17"
        group49.ReportItem = Me.TextBox409
        group50.Name = "Group22"
        group50.ReportItem = Me.TextBox410
        group51.Name = "Group25"
        group51.ReportItem = Me.TextBox411
        group52.Name = "Group28"
        group52.ReportItem = Me.TextBox412
        group53.Name = "Group51"
        group53.ReportItem = Me.TextBox413
        group47.ChildGroups.Add(group48)
        group47.ChildGroups.Add(group49)
        group47.ChildGroups.Add(group50)
        group47.ChildGroups.Add(group51)
        group47.ChildGroups.Add(group52)
        group47.ChildGroups.Add(group53)
        group47.Name = "Group9"
        group47.ReportItem = Me.TextBox414
        group46.ChildGroups.Add(group47)
        group46.Name = "Group7"
        group46.ReportItem = Me.TextBox415
        group56.Name = "Group19"
        group56.ReportItem = Me.TextBox416
        group57.Name = "Group24"
        group57.ReportItem = Me.TextBox417
        group58.Name = "Group29"
        group58.ReportItem = Me.TextBox418
        group59.Name = "Group32"
        group59.ReportItem = Me.TextBox419
        group60.Name = "Group35"
        group60.ReportItem = Me.TextBox420
        group61.Name = "Group52"
        group61.ReportItem = Me.TextBox421
        group55.ChildGroups.Add(group56)
        group55.ChildGroups.Add(group57)
        group55.ChildGroups.Add(group58)
        group55.ChildGroups.Add(group59)
        group55.ChildGroups.Add(group60)
        group55.ChildGroups.Add(group61)
        group55.Name = "Group16"
        group55.ReportItem = Me.TextBox422
        group54.ChildGroups.Add(group55)
        group54.Name = "Group13"
        group54.ReportItem = Me.TextBox423
        group64.Name = "Group26"
        group64.ReportItem = Me.TextBox424
        group65.Name = "Group31"
        group65.ReportItem = Me.TextBox425
        group66.Name = "Group36"
        group66.ReportItem = Me.TextBox426
        group67.Name = "Group39"
        group67.ReportItem = Me.TextBox427
        group68.Name = "Group42"
        group68.ReportItem = Me.TextBox428
        group69.Name = "Group54"
        group69.ReportItem = Me.TextBox429
        group63.ChildGroups.Add(group64)
        group63.ChildGroups.Add(group65)
        group63.ChildGroups.Add(group66)
        group63.ChildGroups.Add(group67)
        group63.ChildGroups.Add(group68)
        group63.ChildGroups.Add(group69)
        group63.Name = "Group23"
        group63.ReportItem = Me.TextBox430
        group62.ChildGroups.Add(group63)
        group62.Name = "Group20"
        group62.ReportItem = Me.TextBox431
        group72.Name = "Group33"
        group72.ReportItem = Me.TextBox432
        group73.Name = "Group38"
        group73.ReportItem = Me.TextBox433
        group74.Name = "Group43"
        group74.ReportItem = Me.TextBox434
        group75.Name = "Group46"
        group75.ReportItem = Me.TextBox435
        group76.Name = "Group49"
        group76.ReportItem = Me.TextBox436
        group77.Name = "Group57"
        group77.ReportItem = Me.TextBox437
        group71.ChildGroups.Add(group72)
        group71.ChildGroups.Add(group73)
        group71.ChildGroups.Add(group74)
        group71.ChildGroups.Add(group75)
        group71.ChildGroups.Add(group76)
        group71.ChildGroups.Add(group77)
        group71.Name = "Group30"
        group71.ReportItem = Me.TextBox439
        group70.ChildGroups.Add(group71)
        group70.Name = "Group27"
        group70.ReportItem = Me.TextBox440
        group80.Name = "Group40"
        group80.ReportItem = Me.TextBox441
        group81.Name = "Group45"
        group81.ReportItem = Me.TextBox442
        group82.Name = "Group50"
        group82.ReportItem = Me.TextBox443
        group83.Name = "Group53"
        group83.ReportItem = Me.TextBox444
        group84.Name = "Group56"
        group84.ReportItem = Me.TextBox445
        group85.Name = "Group59"
        group85.ReportItem = Me.TextBox446
        group79.ChildGroups.Add(group80)
        group79.ChildGroups.Add(group81)
        group79.ChildGroups.Add(group82)
        group79.ChildGroups.Add(group83)
        group79.ChildGroups.Add(group84)
        group79.ChildGroups.Add(group85)
        group79.Name = "Group37"
        group79.ReportItem = Me.TextBox447
        group78.ChildGroups.Add(group79)
        group78.Name = "Group34"
        group78.ReportItem = Me.TextBox448
        group86.Name = "Group55"
        group86.ReportItem = Me.TextBox449
        group87.Name = "Group58"
        group87.ReportItem = Me.TextBox450
        group88.Name = "Group61"
        group88.ReportItem = Me.TextBox451
        Me.Table4.ColumnGroups.Add(group28)
        Me.Table4.ColumnGroups.Add(group29)
        Me.Table4.ColumnGroups.Add(group30)
        Me.Table4.ColumnGroups.Add(group38)
        Me.Table4.ColumnGroups.Add(group46)
        Me.Table4.ColumnGroups.Add(group54)
        Me.Table4.ColumnGroups.Add(group62)
        Me.Table4.ColumnGroups.Add(group70)
        Me.Table4.ColumnGroups.Add(group78)
        Me.Table4.ColumnGroups.Add(group86)
        Me.Table4.ColumnGroups.Add(group87)
        Me.Table4.ColumnGroups.Add(group88)
        Me.Table4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox343, Me.TextBox344, Me.TextBox345, Me.TextBox346, Me.TextBox347, Me.TextBox348, Me.TextBox349, Me.TextBox350, Me.TextBox351, Me.TextBox352, Me.TextBox353, Me.TextBox354, Me.TextBox355, Me.TextBox356, Me.TextBox357, Me.TextBox358, Me.TextBox359, Me.TextBox360, Me.TextBox361, Me.TextBox362, Me.TextBox363, Me.TextBox364, Me.TextBox365, Me.TextBox366, Me.TextBox367, Me.TextBox368, Me.TextBox369, Me.TextBox370, Me.TextBox371, Me.TextBox372, Me.TextBox373, Me.TextBox374, Me.TextBox375, Me.TextBox376, Me.TextBox377, Me.TextBox378, Me.TextBox379, Me.TextBox380, Me.TextBox381, Me.TextBox382, Me.TextBox383, Me.TextBox384, Me.TextBox385, Me.TextBox386, Me.TextBox387, Me.TextBox388, Me.TextBox389, Me.TextBox390, Me.TextBox391, Me.TextBox399, Me.TextBox398, Me.TextBox392, Me.TextBox393, Me.TextBox394, Me.TextBox395, Me.TextBox396, Me.TextBox397, Me.TextBox407, Me.TextBox406, Me.TextBox400, Me.TextBox401, Me.TextBox402, Me.TextBox403, Me.TextBox404, Me.TextBox405, Me.TextBox415, Me.TextBox414, Me.TextBox408, Me.TextBox409, Me.TextBox410, Me.TextBox411, Me.TextBox412, Me.TextBox413, Me.TextBox423, Me.TextBox422, Me.TextBox416, Me.TextBox417, Me.TextBox418, Me.TextBox419, Me.TextBox420, Me.TextBox421, Me.TextBox431, Me.TextBox430, Me.TextBox424, Me.TextBox425, Me.TextBox426, Me.TextBox427, Me.TextBox428, Me.TextBox429, Me.TextBox440, Me.TextBox439, Me.TextBox432, Me.TextBox433, Me.TextBox434, Me.TextBox435, Me.TextBox436, Me.TextBox437, Me.TextBox448, Me.TextBox447, Me.TextBox441, Me.TextBox442, Me.TextBox443, Me.TextBox444, Me.TextBox445, Me.TextBox446, Me.TextBox449, Me.TextBox450, Me.TextBox451})
        Me.Table4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.20000070333480835R))
        Me.Table4.Name = "Table4"
        group89.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group89.Name = "DetailGroup"
        Me.Table4.RowGroups.Add(group89)
        Me.Table4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.68083381652832R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))

    End Sub
End Class
End Namespace
