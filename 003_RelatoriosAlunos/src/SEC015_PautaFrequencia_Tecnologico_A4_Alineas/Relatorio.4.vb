Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart22()
        Dim AlternatingRowColoringTextBox1_FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim AlternatingRowColoringTextBox1_FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox343
        '
        AlternatingRowColoringTextBox1_FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        AlternatingRowColoringTextBox1_FormattingRule1.Style.Color = System.Drawing.Color.Navy
        AlternatingRowColoringTextBox1_FormattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        AlternatingRowColoringTextBox1_FormattingRule1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        AlternatingRowColoringTextBox1_FormattingRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox343.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox343.Name = "TextBox343"
        Me.TextBox343.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99989980459213257R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox343.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox343.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox343.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox343.Style.Color = System.Drawing.Color.Black
        Me.TextBox343.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox343.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox343.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox343.Value = "= Fields.NMatricula"
        '
        'TextBox344
        '
        AlternatingRowColoringTextBox1_FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        AlternatingRowColoringTextBox1_FormattingRule2.Style.Color = System.Drawing.Color.Navy
        AlternatingRowColoringTextBox1_FormattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        AlternatingRowColoringTextBox1_FormattingRule2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        AlternatingRowColoringTextBox1_FormattingRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox344.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule2})
        Me.TextBox344.Name = "TextBox344"
        Me.TextBox344.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5220861434936523R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox344.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox344.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox344.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox344.Style.Color = System.Drawing.Color.Black
        Me.TextBox344.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox344.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox344.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox344.Value = "= Fields.Nome"
        '
        'TextBox345
        '
        Me.TextBox345.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox345.Name = "TextBox345"
        Me.TextBox345.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox345.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox345.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox345.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox345.Style.Color = System.Drawing.Color.Black
        Me.TextBox345.Style.Font.Name = "Arial"
        Me.TextBox345.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox345.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox345.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox345.Value = "= Fields.FJ1"
        '
        'TextBox346
        '
        Me.TextBox346.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox346.Name = "TextBox346"
        Me.TextBox346.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox346.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox346.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox346.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox346.Style.Color = System.Drawing.Color.Black
        Me.TextBox346.Style.Font.Name = "Arial"
        Me.TextBox346.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox346.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox346.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox346.Value = "= Fields.FI1"
        '
        'TextBox347
        '
        Me.TextBox347.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox347.Name = "TextBox347"
        Me.TextBox347.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox347.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox347.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox347.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox347.Style.Color = System.Drawing.Color.Black
        Me.TextBox347.Style.Font.Name = "Arial"
        Me.TextBox347.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox347.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox347.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox347.Value = "= Fields.CF1"
        '
        'TextBox348
        '
        Me.TextBox348.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8587501049041748R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox348.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox348.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox348.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox348.Style.Color = System.Drawing.Color.Black
        Me.TextBox348.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox348.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox348.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox348.Value = "= Fields.NProcesso"
        '
        'TextBox349
        '
        Me.TextBox349.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox349.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox349.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox349.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox349.Style.Color = System.Drawing.Color.Black
        Me.TextBox349.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox349.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox349.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox349.Value = "= Fields.Averbamentos"
        '
        'TextBox350
        '
        Me.TextBox350.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox350.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox350.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox350.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox350.Style.Color = System.Drawing.Color.Black
        Me.TextBox350.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox350.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox350.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox350.Value = "= Fields.Pat"
        '
        'TextBox351
        '
        Me.TextBox351.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox351.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox351.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox351.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox351.Style.Color = System.Drawing.Color.Black
        Me.TextBox351.Style.Font.Name = "Arial"
        Me.TextBox351.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox351.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox351.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox351.Value = "= Fields.AV7"
        '
        'TextBox352
        '
        Me.TextBox352.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox352.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox352.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox352.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox352.Style.Color = System.Drawing.Color.Black
        Me.TextBox352.Style.Font.Name = "Arial"
        Me.TextBox352.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox352.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox352.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox352.Value = "= Fields.CI7"
        '
        'TextBox353
        '
        Me.TextBox353.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox353.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox353.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox353.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox353.Style.Color = System.Drawing.Color.Black
        Me.TextBox353.Style.Font.Name = "Arial"
        Me.TextBox353.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox353.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox353.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox353.Value = "= Fields.CF7"
        '
        'TextBox354
        '
        Me.TextBox354.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox354.Name = "TextBox354"
        Me.TextBox354.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox354.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox354.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox354.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox354.Style.Color = System.Drawing.Color.Black
        Me.TextBox354.Style.Font.Name = "Arial"
        Me.TextBox354.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox354.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox354.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox354.Value = "= Fields.FI7"
        '
        'TextBox355
        '
        Me.TextBox355.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox355.Name = "TextBox355"
        Me.TextBox355.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox355.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox355.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox355.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox355.Style.Color = System.Drawing.Color.Black
        Me.TextBox355.Style.Font.Name = "Arial"
        Me.TextBox355.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox355.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox355.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox355.Value = "= Fields.FJ7"
        '
        'TextBox356
        '
        Me.TextBox356.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox356.Name = "TextBox356"
        Me.TextBox356.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox356.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox356.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox356.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox356.Style.Color = System.Drawing.Color.Black
        Me.TextBox356.Style.Font.Name = "Arial"
        Me.TextBox356.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox356.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox356.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox356.Value = "= Fields.AV6"
        '
        'TextBox357
        '
        Me.TextBox357.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox357.Name = "TextBox357"
        Me.TextBox357.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox357.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox357.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox357.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox357.Style.Color = System.Drawing.Color.Black
        Me.TextBox357.Style.Font.Name = "Arial"
        Me.TextBox357.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox357.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox357.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox357.Value = "= Fields.CI6"
        '
        'TextBox358
        '
        Me.TextBox358.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox358.Name = "TextBox358"
        Me.TextBox358.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox358.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox358.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox358.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox358.Style.Color = System.Drawing.Color.Black
        Me.TextBox358.Style.Font.Name = "Arial"
        Me.TextBox358.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox358.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox358.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox358.Value = "= Fields.CF6"
        '
        'TextBox359
        '
        Me.TextBox359.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox359.Name = "TextBox359"
        Me.TextBox359.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox359.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox359.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox359.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox359.Style.Color = System.Drawing.Color.Black
        Me.TextBox359.Style.Font.Name = "Arial"
        Me.TextBox359.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox359.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox359.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox359.Value = "= Fields.FI6"
        '
        'TextBox360
        '
        Me.TextBox360.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox360.Name = "TextBox360"
        Me.TextBox360.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox360.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox360.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox360.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox360.Style.Color = System.Drawing.Color.Black
        Me.TextBox360.Style.Font.Name = "Arial"
        Me.TextBox360.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox360.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox360.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox360.Value = "= Fields.FJ6"
        '
        'TextBox361
        '
        Me.TextBox361.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox361.Name = "TextBox361"
        Me.TextBox361.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox361.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox361.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox361.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox361.Style.Color = System.Drawing.Color.Black
        Me.TextBox361.Style.Font.Name = "Arial"
        Me.TextBox361.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox361.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox361.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox361.Value = "= Fields.CI1"
        '
        'TextBox362
        '
        Me.TextBox362.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox362.Name = "TextBox362"
        Me.TextBox362.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox362.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox362.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox362.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox362.Style.Color = System.Drawing.Color.Black
        Me.TextBox362.Style.Font.Name = "Arial"
        Me.TextBox362.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox362.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox362.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox362.Value = "= Fields.AV1"
        '
        'TextBox363
        '
        Me.TextBox363.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox363.Name = "TextBox363"
        Me.TextBox363.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox363.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox363.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox363.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox363.Style.Color = System.Drawing.Color.Black
        Me.TextBox363.Style.Font.Name = "Arial"
        Me.TextBox363.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox363.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox363.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox363.Value = "= Fields.FJ2"
        '
        'TextBox364
        '
        Me.TextBox364.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox364.Name = "TextBox364"
        Me.TextBox364.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox364.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox364.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox364.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox364.Style.Color = System.Drawing.Color.Black
        Me.TextBox364.Style.Font.Name = "Arial"
        Me.TextBox364.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox364.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox364.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox364.Value = "= Fields.FI2"
        '
        'TextBox365
        '
        Me.TextBox365.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox365.Name = "TextBox365"
        Me.TextBox365.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox365.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox365.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox365.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox365.Style.Color = System.Drawing.Color.Black
        Me.TextBox365.Style.Font.Name = "Arial"
        Me.TextBox365.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox365.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox365.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox365.Value = "= Fields.CF2"
        '
        'TextBox366
        '
        Me.TextBox366.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox366.Name = "TextBox366"
        Me.TextBox366.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox366.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox366.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox366.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox366.Style.Color = System.Drawing.Color.Black
        Me.TextBox366.Style.Font.Name = "Arial"
        Me.TextBox366.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox366.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox366.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox366.Value = "= Fields.CI2"
        '
        'TextBox367
        '
        Me.TextBox367.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox367.Name = "TextBox367"
        Me.TextBox367.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R))
        Me.TextBox367.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox367.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox367.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox367.Style.Color = System.Drawing.Color.Black
        Me.TextBox367.Style.Font.Name = "Arial"
        Me.TextBox367.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox367.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox367.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox367.Value = "= Fields.AV2"
        '
        'TextBox368
        '
        Me.TextBox368.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox368.Name = "TextBox368"
        Me.TextBox368.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox368.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox368.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox368.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox368.Style.Color = System.Drawing.Color.Black
        Me.TextBox368.Style.Font.Name = "Arial"
        Me.TextBox368.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox368.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox368.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox368.Value = "= Fields.FJ3"
        '
        'TextBox369
        '
        Me.TextBox369.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox369.Name = "TextBox369"
        Me.TextBox369.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox369.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox369.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox369.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox369.Style.Color = System.Drawing.Color.Black
        Me.TextBox369.Style.Font.Name = "Arial"
        Me.TextBox369.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox369.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox369.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox369.Value = "= Fields.FI3"
        '
        'TextBox370
        '
        Me.TextBox370.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox370.Name = "TextBox370"
        Me.TextBox370.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox370.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox370.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox370.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox370.Style.Color = System.Drawing.Color.Black
        Me.TextBox370.Style.Font.Name = "Arial"
        Me.TextBox370.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox370.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox370.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox370.Value = "= Fields.CF3"
        '
        'TextBox371
        '
        Me.TextBox371.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox371.Name = "TextBox371"
        Me.TextBox371.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox371.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox371.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox371.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox371.Style.Color = System.Drawing.Color.Black
        Me.TextBox371.Style.Font.Name = "Arial"
        Me.TextBox371.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox371.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox371.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox371.Value = "= Fields.CI3"
        '
        'TextBox372
        '
        Me.TextBox372.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox372.Name = "TextBox372"
        Me.TextBox372.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox372.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox372.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox372.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox372.Style.Color = System.Drawing.Color.Black
        Me.TextBox372.Style.Font.Name = "Arial"
        Me.TextBox372.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox372.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox372.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox372.Value = "= Fields.AV3"
        '
        'TextBox373
        '
        Me.TextBox373.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox373.Name = "TextBox373"
        Me.TextBox373.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox373.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox373.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox373.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox373.Style.Color = System.Drawing.Color.Black
        Me.TextBox373.Style.Font.Name = "Arial"
        Me.TextBox373.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox373.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox373.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox373.Value = "= Fields.FJ4"
        '
        'TextBox374
        '
        Me.TextBox374.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox374.Name = "TextBox374"
        Me.TextBox374.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox374.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox374.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox374.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox374.Style.Color = System.Drawing.Color.Black
        Me.TextBox374.Style.Font.Name = "Arial"
        Me.TextBox374.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox374.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox374.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox374.Value = "= Fields.FI4"
        '
        'TextBox375
        '
        Me.TextBox375.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox375.Name = "TextBox375"
        Me.TextBox375.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox375.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox375.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox375.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox375.Style.Color = System.Drawing.Color.Black
        Me.TextBox375.Style.Font.Name = "Arial"
        Me.TextBox375.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox375.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox375.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox375.Value = "= Fields.CF4"
        '
        'TextBox376
        '
        Me.TextBox376.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox376.Name = "TextBox376"
        Me.TextBox376.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox376.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox376.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox376.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox376.Style.Color = System.Drawing.Color.Black
        Me.TextBox376.Style.Font.Name = "Arial"
        Me.TextBox376.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox376.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox376.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox376.Value = "= Fields.CI4"
        '
        'TextBox377
        '
        Me.TextBox377.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox377.Name = "TextBox377"
        Me.TextBox377.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox377.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox377.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox377.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox377.Style.Color = System.Drawing.Color.Black
        Me.TextBox377.Style.Font.Name = "Arial"
        Me.TextBox377.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox377.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox377.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox377.Value = "= Fields.AV4"
        '
        'TextBox378
        '
        Me.TextBox378.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox378.Name = "TextBox378"
        Me.TextBox378.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox378.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox378.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox378.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox378.Style.Color = System.Drawing.Color.Black
        Me.TextBox378.Style.Font.Name = "Arial"
        Me.TextBox378.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox378.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox378.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox378.Value = "= Fields.FJ5"
        '
        'TextBox379
        '
        Me.TextBox379.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox379.Name = "TextBox379"
        Me.TextBox379.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox379.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox379.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox379.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox379.Style.Color = System.Drawing.Color.Black
        Me.TextBox379.Style.Font.Name = "Arial"
        Me.TextBox379.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox379.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox379.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox379.Value = "= Fields.FI5"
        '
        'TextBox380
        '
        Me.TextBox380.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox380.Name = "TextBox380"
        Me.TextBox380.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox380.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox380.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox380.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox380.Style.Color = System.Drawing.Color.Black
        Me.TextBox380.Style.Font.Name = "Arial"
        Me.TextBox380.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox380.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox380.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox380.Value = "= Fields.CF5"
        '
        'TextBox381
        '
        Me.TextBox381.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox381.Name = "TextBox381"
        Me.TextBox381.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox381.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox381.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox381.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox381.Style.Color = System.Drawing.Color.Black
        Me.TextBox381.Style.Font.Name = "Arial"
        Me.TextBox381.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox381.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox381.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox381.Value = "= Fields.CI5"
        '
        'TextBox382
        '
        Me.TextBox382.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox382.Name = "TextBox382"
        Me.TextBox382.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox382.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox382.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox382.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox382.Style.Color = System.Drawing.Color.Black
        Me.TextBox382.Style.Font.Name = "Arial"
        Me.TextBox382.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox382.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox382.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox382.Value = "= Fields.AV5"
        '
        'TextBox383
        '
        Me.TextBox383.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox383.Name = "TextBox383"
        Me.TextBox383.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox383.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox383.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox383.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox383.Style.Color = System.Drawing.Color.Black
        Me.TextBox383.Style.Font.Name = "Arial"
        Me.TextBox383.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox383.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox383.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox383.Value = "= Fields.Al1"
        '
        'TextBox384
        '
        Me.TextBox384.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox384.Name = "TextBox384"
        Me.TextBox384.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox384.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox384.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox384.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox384.Style.Color = System.Drawing.Color.Black
        Me.TextBox384.Style.Font.Name = "Arial"
        Me.TextBox384.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox384.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox384.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox384.Value = "= Fields.Al2"
        '
        'TextBox385
        '
        Me.TextBox385.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox385.Name = "TextBox385"
        Me.TextBox385.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox385.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox385.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox385.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox385.Style.Color = System.Drawing.Color.Black
        Me.TextBox385.Style.Font.Name = "Arial"
        Me.TextBox385.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox385.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox385.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox385.Value = "= Fields.Al3"
        '
        'TextBox386
        '
        Me.TextBox386.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox386.Name = "TextBox386"
        Me.TextBox386.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox386.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox386.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox386.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox386.Style.Color = System.Drawing.Color.Black
        Me.TextBox386.Style.Font.Name = "Arial"
        Me.TextBox386.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox386.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox386.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox386.Value = "= Fields.Al4"
        '
        'TextBox387
        '
        Me.TextBox387.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox387.Name = "TextBox387"
        Me.TextBox387.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox387.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox387.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox387.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox387.Style.Color = System.Drawing.Color.Black
        Me.TextBox387.Style.Font.Name = "Arial"
        Me.TextBox387.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox387.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox387.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox387.Value = "= Fields.Al5"
        '
        'TextBox388
        '
        Me.TextBox388.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
        Me.TextBox388.Name = "TextBox388"
        Me.TextBox388.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox388.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox388.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox388.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox388.Style.Color = System.Drawing.Color.Black
        Me.TextBox388.Style.Font.Name = "Arial"
        Me.TextBox388.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox388.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox388.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox388.Value = "= Fields.Al6"
        '
        'TextBox389
        '
        Me.TextBox389.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {AlternatingRowColoringTextBox1_FormattingRule1})
    End Sub
End Class
End Namespace
