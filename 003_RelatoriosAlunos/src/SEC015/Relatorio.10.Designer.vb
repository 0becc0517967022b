Namespace Relatorios.Alunos.SEC015
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
#Region "Component Designer generated code"
    Private Sub InitializeComponentPart15()
        Dim TableGroup110 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'Table3
        '
        Me.Table3.Body.SetCellContent(3, 2, Me.TextBox256)
        Me.Table3.Body.SetCellContent(3, 3, Me.TextBox257)
        Me.Table3.Body.SetCellContent(3, 4, Me.TextBox258)
        Me.Table3.Body.SetCellContent(3, 5, Me.TextBox259)
        Me.Table3.Body.SetCellContent(3, 6, Me.TextBox260)
        Me.Table3.Body.SetCellContent(3, 7, Me.TextBox261)
        Me.Table3.Body.SetCellContent(3, 8, Me.TextBox262)
        Me.Table3.Body.SetCellContent(3, 9, Me.TextBox263)
        Me.Table3.Body.SetCellContent(3, 10, Me.TextBox264)
        Me.Table3.Body.SetCellContent(3, 11, Me.TextBox265)
        Me.Table3.Body.SetCellContent(3, 12, Me.TextBox266)
        Me.Table3.Body.SetCellContent(3, 13, Me.TextBox267)
        Me.Table3.Body.SetCellContent(3, 14, Me.TextBox268)
        Me.Table3.Body.SetCellContent(3, 15, Me.TextBox269)
        Me.Table3.Body.SetCellContent(3, 16, Me.TextBox270)
        Me.Table3.Body.SetCellContent(3, 17, Me.TextBox271)
        Me.Table3.Body.SetCellContent(3, 18, Me.TextBox272)
        Me.Table3.Body.SetCellContent(3, 19, Me.TextBox273)
        Me.Table3.Body.SetCellContent(3, 20, Me.TextBox274)
        Me.Table3.Body.SetCellContent(3, 21, Me.TextBox275)
        Me.Table3.Body.SetCellContent(3, 22, Me.TextBox276)
        Me.Table3.Body.SetCellContent(3, 23, Me.TextBox277)
        Me.Table3.Body.SetCellContent(3, 24, Me.TextBox278)
        Me.Table3.Body.SetCellContent(3, 25, Me.TextBox279)
        Me.Table3.Body.SetCellContent(3, 26, Me.TextBox280)
        Me.Table3.Body.SetCellContent(3, 27, Me.TextBox281)
        Me.Table3.Body.SetCellContent(3, 28, Me.TextBox282)
        Me.Table3.Body.SetCellContent(3, 29, Me.TextBox283)
        Me.Table3.Body.SetCellContent(3, 30, Me.TextBox284)
        Me.Table3.Body.SetCellContent(3, 31, Me.TextBox285)
        Me.Table3.Body.SetCellContent(3, 32, Me.TextBox286)
        Me.Table3.Body.SetCellContent(3, 33, Me.TextBox287)
        Me.Table3.Body.SetCellContent(3, 34, Me.TextBox288)
        Me.Table3.Body.SetCellContent(3, 35, Me.TextBox289)
        Me.Table3.Body.SetCellContent(3, 36, Me.TextBox290)
        Me.Table3.Body.SetCellContent(3, 37, Me.TextBox291)
        Me.Table3.Body.SetCellContent(3, 38, Me.TextBox292)
        Me.Table3.Body.SetCellContent(3, 39, Me.TextBox293)
        Me.Table3.Body.SetCellContent(3, 40, Me.TextBox294)
        Me.Table3.Body.SetCellContent(3, 41, Me.TextBox295)
        Me.Table3.Body.SetCellContent(3, 42, Me.TextBox296)
        Me.Table3.Body.SetCellContent(3, 43, Me.TextBox297)
        Me.Table3.Body.SetCellContent(3, 44, Me.TextBox298)
        Me.Table3.Body.SetCellContent(3, 45, Me.TextBox299)
        Me.Table3.Body.SetCellContent(3, 46, Me.TextBox300)
        Me.Table3.Body.SetCellContent(3, 47, Me.TextBox301)
        Me.Table3.Body.SetCellContent(3, 48, Me.TextBox302)
        Me.Table3.Body.SetCellContent(3, 49, Me.TextBox303)
        Me.Table3.Body.SetCellContent(3, 50, Me.TextBox304)
        Me.Table3.Body.SetCellContent(3, 51, Me.TextBox305)
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox256, Me.TextBox257, Me.TextBox258, Me.TextBox259, Me.TextBox260, Me.TextBox261, Me.TextBox262, Me.TextBox263, Me.TextBox264, Me.TextBox265, Me.TextBox266, Me.TextBox267, Me.TextBox268, Me.TextBox269, Me.TextBox270, Me.TextBox271, Me.TextBox272, Me.TextBox273, Me.TextBox274, Me.TextBox275, Me.TextBox276, Me.TextBox277, Me.TextBox278, Me.TextBox279, Me.TextBox280, Me.TextBox281, Me.TextBox282, Me.TextBox283, Me.TextBox284, Me.TextBox285, Me.TextBox286, Me.TextBox287, Me.TextBox288, Me.TextBox289, Me.TextBox290, Me.TextBox291, Me.TextBox292, Me.TextBox293, Me.TextBox294, Me.TextBox295, Me.TextBox296, Me.TextBox297, Me.TextBox298, Me.TextBox299, Me.TextBox300, Me.TextBox301, Me.TextBox302, Me.TextBox303, Me.TextBox304, Me.TextBox305, Me.TextBox306, Me.TextBox307, Me.TextBox314, Me.TextBox313, Me.TextBox308, Me.TextBox309, Me.TextBox310, Me.TextBox311, Me.TextBox312, Me.TextBox321, Me.TextBox556, Me.TextBox315, Me.TextBox316, Me.TextBox317, Me.TextBox318, Me.TextBox319, Me.TextBox328, Me.TextBox327, Me.TextBox322, Me.TextBox323, Me.TextBox324, Me.TextBox325, Me.TextBox326, Me.TextBox335, Me.TextBox334, Me.TextBox329, Me.TextBox330, Me.TextBox331, Me.TextBox332, Me.TextBox333, Me.TextBox342, Me.TextBox341, Me.TextBox336, Me.TextBox337, Me.TextBox338, Me.TextBox339, Me.TextBox340, Me.TextBox349, Me.TextBox348, Me.TextBox343, Me.TextBox344, Me.TextBox345, Me.TextBox346, Me.TextBox347, Me.TextBox356, Me.TextBox355, Me.TextBox350, Me.TextBox351, Me.TextBox352, Me.TextBox353, Me.TextBox354, Me.TextBox363, Me.TextBox362, Me.TextBox357, Me.TextBox358, Me.TextBox359, Me.TextBox360, Me.TextBox361, Me.TextBox370, Me.TextBox369, Me.TextBox364, Me.TextBox365, Me.TextBox366, Me.TextBox367, Me.TextBox368, Me.TextBox371, Me.TextBox372, Me.TextBox373})
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table3.Name = "Table3"
        TableGroup110.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup110.Name = "DetailGroup"
        Me.Table3.RowGroups.Add(TableGroup110)
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.663745880126953R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        '
        'TextBox256
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule1.Style.Color = System.Drawing.Color.Navy
        FormattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox256.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9998998045921326R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox256.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox256.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox256.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox256.Style.Color = System.Drawing.Color.Black
        Me.TextBox256.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox256.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox256.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox256.Value = "= Fields.NMatricula"
        '
        'TextBox257
        '
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule2.Style.Color = System.Drawing.Color.Navy
        FormattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox257.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3050007820129395R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox257.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox257.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox257.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox257.Style.Color = System.Drawing.Color.Black
        Me.TextBox257.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox257.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox257.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox257.Value = "= Fields.Nome"
        '
        'TextBox258
        '
        FormattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule3.Style.Color = System.Drawing.Color.Navy
        FormattingRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox258.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox258.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox258.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox258.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox258.Style.Color = System.Drawing.Color.Black
        Me.TextBox258.Style.Font.Name = "Arial"
        Me.TextBox258.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox258.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox258.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox258.Value = "= Fields.FJ1"
        '
        'TextBox259
        '
        Me.TextBox259.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox259.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox259.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox259.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox259.Style.Color = System.Drawing.Color.Black
        Me.TextBox259.Style.Font.Name = "Arial"
        Me.TextBox259.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox259.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox259.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox259.Value = "= Fields.FI1"
        '
        'TextBox260
        '
        Me.TextBox260.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox260.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox260.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox260.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox260.Style.Color = System.Drawing.Color.Black
        Me.TextBox260.Style.Font.Name = "Arial"
        Me.TextBox260.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox260.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox260.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox260.Value = "= Fields.CF1"
        '
        'TextBox261
        '
        Me.TextBox261.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8587501049041748R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox261.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox261.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox261.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox261.Style.Color = System.Drawing.Color.Black
        Me.TextBox261.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox261.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox261.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox261.Value = "= Fields.NProcesso"
        '
        'TextBox262
        '
        Me.TextBox262.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox262.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox262.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox262.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox262.Style.Color = System.Drawing.Color.Black
        Me.TextBox262.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox262.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox262.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox262.Value = "= Fields.Averbamentos"
        '
        'TextBox263
        '
        Me.TextBox263.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox263.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox263.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox263.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox263.Style.Color = System.Drawing.Color.Black
        Me.TextBox263.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox263.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox263.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox263.Value = "= Fields.Pat"
        '
        'TextBox264
        '
        Me.TextBox264.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox264.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox264.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox264.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox264.Style.Color = System.Drawing.Color.Black
        Me.TextBox264.Style.Font.Name = "Arial"
        Me.TextBox264.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox264.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox264.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox264.Value = "= Fields.AV9"
        '
        'TextBox265
        '
        Me.TextBox265.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox265.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox265.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox265.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox265.Style.Color = System.Drawing.Color.Black
        Me.TextBox265.Style.Font.Name = "Arial"
        Me.TextBox265.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox265.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox265.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox265.Value = "= Fields.CI9"
        '
        'TextBox266
        '
        Me.TextBox266.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox266.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox266.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox266.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox266.Style.Color = System.Drawing.Color.Black
        Me.TextBox266.Style.Font.Name = "Arial"
        Me.TextBox266.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox266.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox266.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox266.Value = "= Fields.CF9"
        '
        'TextBox267
        '
        Me.TextBox267.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox267.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox267.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox267.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox267.Style.Color = System.Drawing.Color.Black
        Me.TextBox267.Style.Font.Name = "Arial"
        Me.TextBox267.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox267.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox267.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox267.Value = "= Fields.FI9"
        '
        'TextBox268
        '
        Me.TextBox268.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox268.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox268.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox268.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox268.Style.Color = System.Drawing.Color.Black
        Me.TextBox268.Style.Font.Name = "Arial"
        Me.TextBox268.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox268.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox268.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox268.Value = "= Fields.FJ9"
        '
        'TextBox269
        '
        Me.TextBox269.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox269.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox269.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox269.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox269.Style.Color = System.Drawing.Color.Black
        Me.TextBox269.Style.Font.Name = "Arial"
        Me.TextBox269.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox269.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox269.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox269.Value = "= Fields.AV8"
        '
        'TextBox270
        '
        Me.TextBox270.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox270.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox270.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox270.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox270.Style.Color = System.Drawing.Color.Black
        Me.TextBox270.Style.Font.Name = "Arial"
        Me.TextBox270.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox270.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox270.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox270.Value = "= Fields.CI8"
        '
        'TextBox271
        '
        Me.TextBox271.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox271.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox271.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox271.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox271.Style.Color = System.Drawing.Color.Black
        Me.TextBox271.Style.Font.Name = "Arial"
        Me.TextBox271.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox271.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox271.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox271.Value = "= Fields.CF8"
        '
        'TextBox272
        '
        Me.TextBox272.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox272.Name = "TextBox272"
        Me.TextBox272.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox272.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox272.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox272.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox272.Style.Color = System.Drawing.Color.Black
        Me.TextBox272.Style.Font.Name = "Arial"
        Me.TextBox272.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox272.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox272.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox272.Value = "= Fields.FI8"
        '
        'TextBox273
        '
        Me.TextBox273.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox273.Name = "TextBox273"
        Me.TextBox273.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox273.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox273.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox273.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox273.Style.Color = System.Drawing.Color.Black
        Me.TextBox273.Style.Font.Name = "Arial"
        Me.TextBox273.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox273.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox273.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox273.Value = "= Fields.FJ8"
        '
        'TextBox274
        '
        Me.TextBox274.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox274.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox274.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox274.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox274.Style.Color = System.Drawing.Color.Black
        Me.TextBox274.Style.Font.Name = "Arial"
        Me.TextBox274.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox274.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox274.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox274.Value = "= Fields.AV7"
        '
        'TextBox275
        '
        Me.TextBox275.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox275.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox275.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox275.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox275.Style.Color = System.Drawing.Color.Black
        Me.TextBox275.Style.Font.Name = "Arial"
        Me.TextBox275.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox275.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox275.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox275.Value = "= Fields.CI7"
        '
        'TextBox276
        '
        Me.TextBox276.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox276.Name = "TextBox276"
        Me.TextBox276.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox276.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox276.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox276.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox276.Style.Color = System.Drawing.Color.Black
        Me.TextBox276.Style.Font.Name = "Arial"
        Me.TextBox276.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox276.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox276.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox276.Value = "= Fields.CF7"
        '
        'TextBox277
        '
        Me.TextBox277.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox277.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox277.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox277.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox277.Style.Color = System.Drawing.Color.Black
        Me.TextBox277.Style.Font.Name = "Arial"
        Me.TextBox277.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox277.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox277.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox277.Value = "= Fields.FI7"
        '
        'TextBox278
        '
        Me.TextBox278.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox278.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox278.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox278.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox278.Style.Color = System.Drawing.Color.Black
        Me.TextBox278.Style.Font.Name = "Arial"
        Me.TextBox278.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox278.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox278.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox278.Value = "= Fields.FJ7"
        '
        'TextBox279
        '
        Me.TextBox279.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox279.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox279.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox279.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox279.Style.Color = System.Drawing.Color.Black
        Me.TextBox279.Style.Font.Name = "Arial"
        Me.TextBox279.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox279.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox279.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox279.Value = "= Fields.AV6"
        '
        'TextBox280
        '
        Me.TextBox280.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox280.Name = "TextBox280"
        Me.TextBox280.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox280.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox280.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox280.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox280.Style.Color = System.Drawing.Color.Black
        Me.TextBox280.Style.Font.Name = "Arial"
        Me.TextBox280.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox280.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox280.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox280.Value = "= Fields.CI6"
        '
        'TextBox281
        '
        Me.TextBox281.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox281.Name = "TextBox281"
        Me.TextBox281.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox281.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox281.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox281.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox281.Style.Color = System.Drawing.Color.Black
        Me.TextBox281.Style.Font.Name = "Arial"
        Me.TextBox281.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox281.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox281.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox281.Value = "= Fields.CF6"
        '
        'TextBox282
        '
        Me.TextBox282.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox282.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox282.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox282.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox282.Style.Color = System.Drawing.Color.Black
        Me.TextBox282.Style.Font.Name = "Arial"
        Me.TextBox282.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox282.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox282.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox282.Value = "= Fields.FI6"
        '
        'TextBox283
        '
        Me.TextBox283.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox283.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox283.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox283.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox283.Style.Color = System.Drawing.Color.Black
        Me.TextBox283.Style.Font.Name = "Arial"
        Me.TextBox283.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox283.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox283.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox283.Value = "= Fields.FJ6"
        '
        'TextBox284
        '
        Me.TextBox284.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox284.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox284.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox284.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox284.Style.Color = System.Drawing.Color.Black
        Me.TextBox284.Style.Font.Name = "Arial"
        Me.TextBox284.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox284.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox284.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox284.Value = "= Fields.CI1"
        '
        'TextBox285
        '
        Me.TextBox285.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox285.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox285.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox285.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox285.Style.Color = System.Drawing.Color.Black
        Me.TextBox285.Style.Font.Name = "Arial"
        Me.TextBox285.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox285.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox285.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox285.Value = "= Fields.AV1"
        '
        'TextBox286
        '
        Me.TextBox286.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox286.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox286.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox286.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox286.Style.Color = System.Drawing.Color.Black
        Me.TextBox286.Style.Font.Name = "Arial"
        Me.TextBox286.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox286.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox286.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox286.Value = "= Fields.FJ2"
        '
        'TextBox287
        '
        Me.TextBox287.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox287.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox287.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox287.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox287.Style.Color = System.Drawing.Color.Black
        Me.TextBox287.Style.Font.Name = "Arial"
        Me.TextBox287.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox287.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox287.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox287.Value = "= Fields.FI2"
        '
        'TextBox288
        '
        Me.TextBox288.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox288.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox288.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox288.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox288.Style.Color = System.Drawing.Color.Black
        Me.TextBox288.Style.Font.Name = "Arial"
        Me.TextBox288.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox288.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox288.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox288.Value = "= Fields.CF2"
        '
        'TextBox289
        '
        Me.TextBox289.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox289.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox289.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox289.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox289.Style.Color = System.Drawing.Color.Black
        Me.TextBox289.Style.Font.Name = "Arial"
        Me.TextBox289.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox289.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox289.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox289.Value = "= Fields.CI2"
        '
        'TextBox290
        '
        Me.TextBox290.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R))
        Me.TextBox290.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox290.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox290.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox290.Style.Color = System.Drawing.Color.Black
        Me.TextBox290.Style.Font.Name = "Arial"
        Me.TextBox290.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox290.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox290.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox290.Value = "= Fields.AV2"
        '
        'TextBox291
        '
        Me.TextBox291.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox291.Name = "TextBox291"
        Me.TextBox291.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox291.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox291.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox291.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox291.Style.Color = System.Drawing.Color.Black
        Me.TextBox291.Style.Font.Name = "Arial"
        Me.TextBox291.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox291.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox291.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox291.Value = "= Fields.FJ3"
        '
        'TextBox292
        '
        Me.TextBox292.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox292.Name = "TextBox292"
        Me.TextBox292.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox292.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox292.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox292.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox292.Style.Color = System.Drawing.Color.Black
        Me.TextBox292.Style.Font.Name = "Arial"
        Me.TextBox292.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox292.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox292.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox292.Value = "= Fields.FI3"
        '
        'TextBox293
        '
        Me.TextBox293.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox293.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox293.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox293.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox293.Style.Color = System.Drawing.Color.Black
        Me.TextBox293.Style.Font.Name = "Arial"
        Me.TextBox293.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox293.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox293.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox293.Value = "= Fields.CF3"
        '
        'TextBox294
        '
        Me.TextBox294.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox294.Name = "TextBox294"
        Me.TextBox294.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox294.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox294.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox294.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox294.Style.Color = System.Drawing.Color.Black
        Me.TextBox294.Style.Font.Name = "Arial"
        Me.TextBox294.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox294.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox294.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox294.Value = "= Fields.CI3"
        '
        'TextBox295
        '
        Me.TextBox295.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox295.Name = "TextBox295"
        Me.TextBox295.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox295.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox295.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox295.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox295.Style.Color = System.Drawing.Color.Black
        Me.TextBox295.Style.Font.Name = "Arial"
        Me.TextBox295.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox295.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox295.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox295.Value = "= Fields.AV3"
        '
        'TextBox296
        '
        Me.TextBox296.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox296.Name = "TextBox296"
        Me.TextBox296.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox296.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox296.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox296.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox296.Style.Color = System.Drawing.Color.Black
        Me.TextBox296.Style.Font.Name = "Arial"
        Me.TextBox296.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox296.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox296.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox296.Value = "= Fields.FJ4"
        '
        'TextBox297
        '
        Me.TextBox297.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox297.Name = "TextBox297"
        Me.TextBox297.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox297.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox297.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox297.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox297.Style.Color = System.Drawing.Color.Black
        Me.TextBox297.Style.Font.Name = "Arial"
        Me.TextBox297.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox297.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox297.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox297.Value = "= Fields.FI4"
        '
        'TextBox298
        '
        Me.TextBox298.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox298.Name = "TextBox298"
        Me.TextBox298.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox298.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox298.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox298.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox298.Style.Color = System.Drawing.Color.Black
        Me.TextBox298.Style.Font.Name = "Arial"
        Me.TextBox298.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox298.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox298.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox298.Value = "= Fields.CF4"
        '
        'TextBox299
        '
        Me.TextBox299.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox299.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox299.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox299.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox299.Style.Color = System.Drawing.Color.Black
        Me.TextBox299.Style.Font.Name = "Arial"
        Me.TextBox299.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox299.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox299.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox299.Value = "= Fields.CI4"
        '
        'TextBox300
        '
        Me.TextBox300.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox300.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox300.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox300.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox300.Style.Color = System.Drawing.Color.Black
        Me.TextBox300.Style.Font.Name = "Arial"
        Me.TextBox300.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox300.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox300.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox300.Value = "= Fields.AV4"
        '
        'TextBox301
        '
        Me.TextBox301.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox301.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox301.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox301.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox301.Style.Color = System.Drawing.Color.Black
        Me.TextBox301.Style.Font.Name = "Arial"
        Me.TextBox301.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox301.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox301.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox301.Value = "= Fields.FJ5"
        '
        'TextBox302
        '
        Me.TextBox302.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox302.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox302.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox302.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox302.Style.Color = System.Drawing.Color.Black
        Me.TextBox302.Style.Font.Name = "Arial"
        Me.TextBox302.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox302.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox302.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox302.Value = "= Fields.FI5"
        '
        'TextBox303
        '
        Me.TextBox303.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox303.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox303.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox303.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox303.Style.Color = System.Drawing.Color.Black
        Me.TextBox303.Style.Font.Name = "Arial"
        Me.TextBox303.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox303.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox303.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox303.Value = "= Fields.CF5"
        '
        'TextBox304
        '
        Me.TextBox304.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox304.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox304.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox304.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox304.Style.Color = System.Drawing.Color.Black
        Me.TextBox304.Style.Font.Name = "Arial"
        Me.TextBox304.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox304.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox304.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox304.Value = "= Fields.CI5"
        '
        'TextBox305
        '
        Me.TextBox305.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
    End Sub
#End Region
End Class
End Namespace
