Namespace Relatorios.Alunos.EB158AA
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart3()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim Group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        '
        'TextBox94
        '
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox94.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox94.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.Color = System.Drawing.Color.Black
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.Value = "= Fields.T6"
        '
        'TextBox93
        '
        Me.TextBox93.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.694463729858398R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox93.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox93.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox93.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.Color = System.Drawing.Color.Black
        Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox93.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox93.Value = "= Fields.T8"
        '
        'TextBox92
        '
        Me.TextBox92.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.197280883789062R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4969825744628906R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox92.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox92.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox92.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.Color = System.Drawing.Color.Black
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.Value = "= Fields.T7"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.196881294250488R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox91.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox91.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox91.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.Color = System.Drawing.Color.Black
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "= Fields.T3"
        '
        'TextBox90
        '
        Me.TextBox90.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.697081565856934R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox90.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox90.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox90.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.Color = System.Drawing.Color.Black
        Me.TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox90.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox90.Value = "= Fields.T4"
        '
        'TextBox89
        '
        Me.TextBox89.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.696681022644043R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox89.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox89.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox89.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox89.Style.Color = System.Drawing.Color.Black
        Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox89.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox89.Value = "= Fields.T2"
        '
        'TextBox88
        '
        Me.TextBox88.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.196480751037598R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox88.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox88.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox88.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.Color = System.Drawing.Color.Black
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox88.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.Value = "= Fields.T1"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.1999995708465576R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtAnoMEs, Me.TextBox3, Me.Table1})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'txtAnoMEs
        '
        Me.txtAnoMEs.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.291666507720947R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194R))
        Me.txtAnoMEs.Name = "txtAnoMEs"
        Me.txtAnoMEs.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(22.352535247802734R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtAnoMEs.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtAnoMEs.Style.Color = System.Drawing.Color.White
        Me.txtAnoMEs.Style.Font.Bold = True
        Me.txtAnoMEs.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txtAnoMEs.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtAnoMEs.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoMEs.Value = "MAPA DE FREQUÊNCIA DO MÊS XXX"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.25R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox3.Style.Color = System.Drawing.Color.White
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Name = "Tahoma"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "= Fields.Turma"
        '
        'Table1
        '
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.199999451637268R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7000003457069397R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.2970871925354R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9999991655349731R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.9999983310699463R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R)))
        Me.Table1.Body.SetCellContent(0, 35, Me.TextBox79)
        Me.Table1.Body.SetCellContent(0, 36, Me.TextBox81)
        Me.Table1.Body.SetCellContent(0, 37, Me.TextBox80)
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox47)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox46)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox45)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox44)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox78)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox75)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox77)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox76)
        Me.Table1.Body.SetCellContent(0, 34, Me.TextBox50)
        Me.Table1.Body.SetCellContent(0, 33, Me.TextBox49)
        Me.Table1.Body.SetCellContent(0, 32, Me.TextBox53)
        Me.Table1.Body.SetCellContent(0, 31, Me.TextBox54)
        Me.Table1.Body.SetCellContent(0, 30, Me.TextBox52)
        Me.Table1.Body.SetCellContent(0, 29, Me.TextBox51)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox56)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox55)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox57)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox58)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox48)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox10)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox11)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox12)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox15)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox16)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox66)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox61)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox62)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox60)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox59)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox70)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox69)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox73)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox74)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox72)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox71)
        TableGroup2.Name = "tableGroup"
        TableGroup2.ReportItem = Me.TextBox9
        TableGroup3.Name = "tableGroup1"
        TableGroup3.ReportItem = Me.TextBox4
        TableGroup4.Name = "tableGroup2"
        TableGroup4.ReportItem = Me.TextBox5
        Group1.Name = "group1"
        Group1.ReportItem = Me.TextBox6
        Group4.Name = "group12"
        Group4.ReportItem = Me.TextBox134
        Group5.Name = "group13"
        Group5.ReportItem = Me.TextBox136
        Group6.Name = "group14"
        Group6.ReportItem = Me.TextBox140
        Group7.Name = "group15"
        Group7.ReportItem = Me.TextBox142
        Group9.Name = "group16"
        Group9.ReportItem = Me.TextBox138
        Group10.Name = "group17"
        Group10.ReportItem = Me.TextBox132
        Group11.Name = "group18"
        Group11.ReportItem = Me.TextBox128
        Group12.Name = "group20"
        Group12.ReportItem = Me.TextBox156
        Group13.Name = "group26"
        Group13.ReportItem = Me.TextBox165
        Group14.Name = "group32"
        Group14.ReportItem = Me.TextBox174
        Group15.Name = "group30"
        Group15.ReportItem = Me.TextBox171
        Group16.Name = "group28"
        Group16.ReportItem = Me.TextBox168
        Group2.Name = "group24"
        Group2.ReportItem = Me.TextBox162
        Group3.Name = "group22"
        Group3.ReportItem = Me.TextBox159
        Group8.Name = "group34"
        Group8.ReportItem = Me.TextBox177
        Group17.Name = "group40"
        Group17.ReportItem = Me.TextBox186
        Group18.Name = "group38"
        Group18.ReportItem = Me.TextBox183
        Group19.Name = "group36"
        Group19.ReportItem = Me.TextBox180
        Group20.Name = "group42"
        Group20.ReportItem = Me.TextBox14
        Group21.Name = "group"
        Group21.ReportItem = Me.TextBox13
        Group22.Name = "group48"
        Group22.ReportItem = Me.TextBox198
        Group23.Name = "group44"
        Group23.ReportItem = Me.TextBox192
        Group24.Name = "group46"
        Group24.ReportItem = Me.TextBox195
        Group25.Name = "group50"
        Group25.ReportItem = Me.TextBox201
        Group26.Name = "group54"
        Group26.ReportItem = Me.TextBox207
        Group27.Name = "group52"
        Group27.ReportItem = Me.TextBox204
        Group28.Name = "group56"
        Group28.ReportItem = Me.TextBox210
        Group29.Name = "group58"
        Group29.ReportItem = Me.TextBox213
        Group30.Name = "group60"
        Group30.ReportItem = Me.TextBox216
        Group31.Name = "group62"
        Group31.ReportItem = Me.TextBox219
        Group32.Name = "group64"
        Group32.ReportItem = Me.TextBox222
        Group33.ChildGroups.Add(Group4)
        Group33.ChildGroups.Add(Group5)
        Group33.ChildGroups.Add(Group6)
        Group33.ChildGroups.Add(Group7)
        Group33.ChildGroups.Add(Group9)
        Group33.ChildGroups.Add(Group10)
        Group33.ChildGroups.Add(Group11)
        Group33.ChildGroups.Add(Group12)
        Group33.ChildGroups.Add(Group13)
        Group33.ChildGroups.Add(Group14)
        Group33.ChildGroups.Add(Group15)
        Group33.ChildGroups.Add(Group16)
        Group33.ChildGroups.Add(Group2)
        Group33.ChildGroups.Add(Group3)
        Group33.ChildGroups.Add(Group8)
        Group33.ChildGroups.Add(Group17)
        Group33.ChildGroups.Add(Group18)
        Group33.ChildGroups.Add(Group19)
        Group33.ChildGroups.Add(Group20)
        Group33.ChildGroups.Add(Group21)
        Group33.ChildGroups.Add(Group22)
        Group33.ChildGroups.Add(Group23)
        Group33.ChildGroups.Add(Group24)
        Group33.ChildGroups.Add(Group25)
        Group33.ChildGroups.Add(Group26)
        Group33.ChildGroups.Add(Group27)
        Group33.ChildGroups.Add(Group28)
        Group33.ChildGroups.Add(Group29)
        Group33.ChildGroups.Add(Group30)
        Group33.ChildGroups.Add(Group31)
        Group33.ChildGroups.Add(Group32)
        Group33.Name = "group3"
        Group33.ReportItem = Me.TextBox7
        Group34.Name = "group65"
        Group34.ReportItem = Me.TextBox149
        Group35.Name = "group69"
        Group35.ReportItem = Me.TextBox150
        Group36.Name = "group67"
        Group36.ReportItem = Me.TextBox43
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnGroups.Add(TableGroup3)
        Me.Table1.ColumnGroups.Add(TableGroup4)
        Me.Table1.ColumnGroups.Add(Group1)
        Me.Table1.ColumnGroups.Add(Group33)
        Me.Table1.ColumnGroups.Add(Group34)
        Me.Table1.ColumnGroups.Add(Group35)
        Me.Table1.ColumnGroups.Add(Group36)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox79, Me.TextBox81, Me.TextBox80, Me.TextBox47, Me.TextBox46, Me.TextBox45, Me.TextBox44, Me.TextBox78, Me.TextBox75, Me.TextBox77, Me.TextBox76, Me.TextBox50, Me.TextBox49, Me.TextBox53, Me.TextBox54, Me.TextBox52, Me.TextBox51, Me.TextBox56, Me.TextBox55, Me.TextBox57, Me.TextBox58, Me.TextBox48, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox15, Me.TextBox16, Me.TextBox66, Me.TextBox61, Me.TextBox62, Me.TextBox60, Me.TextBox59, Me.TextBox70, Me.TextBox69, Me.TextBox73, Me.TextBox74, Me.TextBox72, Me.TextBox71, Me.TextBox9, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox134, Me.TextBox136, Me.TextBox140, Me.TextBox142, Me.TextBox138, Me.TextBox132, Me.TextBox128, Me.TextBox156, Me.TextBox165, Me.TextBox174, Me.TextBox171, Me.TextBox168, Me.TextBox162, Me.TextBox159, Me.TextBox177, Me.TextBox186, Me.TextBox183, Me.TextBox180, Me.TextBox14, Me.TextBox13, Me.TextBox198, Me.TextBox192, Me.TextBox195, Me.TextBox201, Me.TextBox207, Me.TextBox204, Me.TextBox210, Me.TextBox213, Me.TextBox216, Me.TextBox219, Me.TextBox222, Me.TextBox149, Me.TextBox150, Me.TextBox43})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.7999995946884155R))
        Me.Table1.Name = "Table1"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailTableGroup)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.697072982788086R), Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R))
        '
        'TextBox79
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule1.StopIfTrue = True
        FormattingRule1.Style.Color = System.Drawing.Color.Navy
        FormattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox79.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.999998927116394R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox79.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox79.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox79.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.Color = System.Drawing.Color.Black
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.5R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.Value = "= Fields.Presencas"
        '
        'TextBox81
        '
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule2.StopIfTrue = True
        FormattingRule2.Style.Color = System.Drawing.Color.Navy
        FormattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox81.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997317790985R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox81.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox81.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox81.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.Color = System.Drawing.Color.Black
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.5R)
        Me.TextBox81.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox81.Value = "= Fields.FaltasJustificadas"
        '
        'TextBox80
        '
        FormattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule3.StopIfTrue = True
        FormattingRule3.Style.Color = System.Drawing.Color.Navy
        FormattingRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox80.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997317790985R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox80.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox80.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox80.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.Style.Color = System.Drawing.Color.Black
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.5R)
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Value = "= Fields.FaltasInjustificadas"
        '
        'TextBox47
        '
        FormattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule4.StopIfTrue = True
        FormattingRule4.Style.Color = System.Drawing.Color.Navy
        FormattingRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox47.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule4})
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.199999451637268R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox47.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox47.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.Color = System.Drawing.Color.Black
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.5R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = "=Fields.NumProc"
        '
        'TextBox46
        '
        FormattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule5.StopIfTrue = True
        FormattingRule5.Style.Color = System.Drawing.Color.Navy
        FormattingRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox46.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5})
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7000002861022949R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox46.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.Color = System.Drawing.Color.Black
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.5R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "=Fields.Numero"
        '
        'TextBox45
        '
        FormattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule6.StopIfTrue = True
        FormattingRule6.Style.Color = System.Drawing.Color.Navy
        FormattingRule6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox45.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule6})
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.297084808349609R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox45.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox45.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.Color = System.Drawing.Color.Black
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.5R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "=Fields.Nome"
        '
        'TextBox44
        '
        FormattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule7.StopIfTrue = True
        FormattingRule7.Style.Color = System.Drawing.Color.Navy
        FormattingRule7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox44.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule7})
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.999999463558197R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox44.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox44.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox44.Style.Color = System.Drawing.Color.Black
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.5R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "=Fields.Ano"
        '
        'TextBox78
        '
        FormattingRule8.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule8.StopIfTrue = True
        FormattingRule8.Style.Color = System.Drawing.Color.Navy
        FormattingRule8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox78.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8})
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999964237213135R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox78.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox78.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox78.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox78.Style.Color = System.Drawing.Color.Black
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.5R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "= Fields.D1"
        '
        'TextBox75
        '
        FormattingRule9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule9.StopIfTrue = True
        FormattingRule9.Style.Color = System.Drawing.Color.Navy
        FormattingRule9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox75.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule9})
        Me.TextBox75.Name = "TextBox75"
    End Sub
End Class
End Namespace
