Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart24()
        Dim FormattingRule226 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule227 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule226.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule226.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule226.Style.Color = System.Drawing.Color.Navy
        FormattingRule226.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule226.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule226.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox227.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99989980459213257R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox227.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox227.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox227.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox227.Style.Color = System.Drawing.Color.Black
        Me.TextBox227.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox227.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox227.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox227.Value = "= Fields.NMatricula"
        FormattingRule227.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule227.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule227.Style.Color = System.Drawing.Color.Navy
        FormattingRule227.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule227.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        FormattingRule227.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox228.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule227})
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5220861434936523R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox228.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox228.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox228.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox228.Style.Color = System.Drawing.Color.Black
        Me.TextBox228.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox228.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox228.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox228.Value = "= Fields.Nome"
        Me.TextBox229.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox229.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox229.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox229.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox229.Style.Color = System.Drawing.Color.Black
        Me.TextBox229.Style.Font.Name = "Arial"
        Me.TextBox229.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox229.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox229.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox229.Value = "= Fields.FJ1"
        Me.TextBox231.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox231.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox231.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox231.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox231.Style.Color = System.Drawing.Color.Black
        Me.TextBox231.Style.Font.Name = "Arial"
        Me.TextBox231.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox231.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox231.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox231.Value = "= Fields.FI1"
        Me.TextBox232.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox232.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox232.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox232.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox232.Style.Color = System.Drawing.Color.Black
        Me.TextBox232.Style.Font.Name = "Arial"
        Me.TextBox232.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox232.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox232.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox232.Value = "= Fields.CF1"
        Me.TextBox233.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.85875010490417481R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox233.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox233.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox233.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox233.Style.Color = System.Drawing.Color.Black
        Me.TextBox233.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox233.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox233.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox233.Value = "= Fields.NProcesso"
        Me.TextBox235.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox235.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox235.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox235.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox235.Style.Color = System.Drawing.Color.Black
        Me.TextBox235.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox235.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox235.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox235.Value = "= Fields.Averbamentos"
        Me.TextBox236.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox236.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox236.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox236.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox236.Style.Color = System.Drawing.Color.Black
        Me.TextBox236.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox236.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox236.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox236.Value = "= Fields.Pat"
        Me.TextBox237.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox237.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox237.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox237.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox237.Style.Color = System.Drawing.Color.Black
        Me.TextBox237.Style.Font.Name = "Arial"
        Me.TextBox237.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox237.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox237.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox237.Value = "= Fields.AV7"
        Me.TextBox238.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox238.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox238.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox238.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox238.Style.Color = System.Drawing.Color.Black
        Me.TextBox238.Style.Font.Name = "Arial"
        Me.TextBox238.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox238.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox238.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox238.Value = "= Fields.CI7"
        Me.TextBox240.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox240.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox240.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox240.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox240.Style.Color = System.Drawing.Color.Black
        Me.TextBox240.Style.Font.Name = "Arial"
        Me.TextBox240.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox240.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox240.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox240.Value = "= Fields.CF7"
        Me.TextBox241.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox241.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox241.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox241.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox241.Style.Color = System.Drawing.Color.Black
        Me.TextBox241.Style.Font.Name = "Arial"
        Me.TextBox241.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox241.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox241.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox241.Value = "= Fields.FI7"
        Me.TextBox243.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox243.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox243.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox243.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox243.Style.Color = System.Drawing.Color.Black
        Me.TextBox243.Style.Font.Name = "Arial"
        Me.TextBox243.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox243.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox243.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox243.Value = "= Fields.FJ7"
        Me.TextBox244.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox244.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox244.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox244.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox244.Style.Color = System.Drawing.Color.Black
        Me.TextBox244.Style.Font.Name = "Arial"
        Me.TextBox244.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox244.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox244.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox244.Value = "= Fields.AV6"
        Me.TextBox245.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox245.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox245.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox245.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox245.Style.Color = System.Drawing.Color.Black
        Me.TextBox245.Style.Font.Name = "Arial"
        Me.TextBox245.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox245.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox245.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox245.Value = "= Fields.CI6"
        Me.TextBox246.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox246.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox246.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox246.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox246.Style.Color = System.Drawing.Color.Black
        Me.TextBox246.Style.Font.Name = "Arial"
        Me.TextBox246.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox246.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox246.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox246.Value = "= Fields.CF6"
        Me.TextBox247.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox247.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox247.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox247.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox247.Style.Color = System.Drawing.Color.Black
        Me.TextBox247.Style.Font.Name = "Arial"
        Me.TextBox247.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox247.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox247.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox247.Value = "= Fields.FI6"
        Me.TextBox249.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox249.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox249.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox249.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox249.Style.Color = System.Drawing.Color.Black
        Me.TextBox249.Style.Font.Name = "Arial"
        Me.TextBox249.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox249.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox249.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox249.Value = "= Fields.FJ6"
        Me.TextBox251.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox251.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox251.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox251.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox251.Style.Color = System.Drawing.Color.Black
        Me.TextBox251.Style.Font.Name = "Arial"
        Me.TextBox251.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox251.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox251.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox251.Value = "= Fields.CI1"
        Me.TextBox253.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox253.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox253.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox253.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox253.Style.Color = System.Drawing.Color.Black
        Me.TextBox253.Style.Font.Name = "Arial"
        Me.TextBox253.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox253.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox253.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox253.Value = "= Fields.AV1"
        Me.TextBox255.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox255.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox255.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox255.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox255.Style.Color = System.Drawing.Color.Black
        Me.TextBox255.Style.Font.Name = "Arial"
        Me.TextBox255.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox255.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox255.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox255.Value = "= Fields.FJ2"
        Me.TextBox256.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox256.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox256.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox256.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox256.Style.Color = System.Drawing.Color.Black
        Me.TextBox256.Style.Font.Name = "Arial"
        Me.TextBox256.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox256.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox256.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox256.Value = "= Fields.FI2"
        Me.TextBox257.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox257.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox257.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox257.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox257.Style.Color = System.Drawing.Color.Black
        Me.TextBox257.Style.Font.Name = "Arial"
        Me.TextBox257.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox257.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox257.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox257.Value = "= Fields.CF2"
        Me.TextBox258.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox258.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox258.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox258.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox258.Style.Color = System.Drawing.Color.Black
        Me.TextBox258.Style.Font.Name = "Arial"
        Me.TextBox258.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox258.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox258.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox258.Value = "= Fields.CI2"
        Me.TextBox259.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R))
        Me.TextBox259.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox259.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox259.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox259.Style.Color = System.Drawing.Color.Black
        Me.TextBox259.Style.Font.Name = "Arial"
        Me.TextBox259.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox259.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox259.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox259.Value = "= Fields.AV2"
        Me.TextBox260.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox260.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox260.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox260.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox260.Style.Color = System.Drawing.Color.Black
        Me.TextBox260.Style.Font.Name = "Arial"
        Me.TextBox260.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox260.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox260.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox260.Value = "= Fields.FJ3"
        Me.TextBox261.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox261.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox261.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox261.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox261.Style.Color = System.Drawing.Color.Black
        Me.TextBox261.Style.Font.Name = "Arial"
        Me.TextBox261.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox261.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox261.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox261.Value = "= Fields.FI3"
        Me.TextBox262.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox262.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox262.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox262.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox262.Style.Color = System.Drawing.Color.Black
        Me.TextBox262.Style.Font.Name = "Arial"
        Me.TextBox262.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox262.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox262.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox262.Value = "= Fields.CF3"
        Me.TextBox263.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox263.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox263.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox263.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox263.Style.Color = System.Drawing.Color.Black
        Me.TextBox263.Style.Font.Name = "Arial"
        Me.TextBox263.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox263.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox263.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox263.Value = "= Fields.CI3"
        Me.TextBox264.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox264.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox264.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox264.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox264.Style.Color = System.Drawing.Color.Black
        Me.TextBox264.Style.Font.Name = "Arial"
        Me.TextBox264.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox264.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox264.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox264.Value = "= Fields.AV3"
        Me.TextBox265.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox265.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox265.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox265.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox265.Style.Color = System.Drawing.Color.Black
        Me.TextBox265.Style.Font.Name = "Arial"
        Me.TextBox265.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox265.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox265.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox265.Value = "= Fields.FJ4"
        Me.TextBox266.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox266.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox266.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox266.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox266.Style.Color = System.Drawing.Color.Black
        Me.TextBox266.Style.Font.Name = "Arial"
        Me.TextBox266.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox266.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox266.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox266.Value = "= Fields.FI4"
        Me.TextBox267.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox267.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox267.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox267.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox267.Style.Color = System.Drawing.Color.Black
        Me.TextBox267.Style.Font.Name = "Arial"
        Me.TextBox267.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox267.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox267.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox267.Value = "= Fields.CF4"
        Me.TextBox268.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox268.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox268.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox268.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox268.Style.Color = System.Drawing.Color.Black
        Me.TextBox268.Style.Font.Name = "Arial"
        Me.TextBox268.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox268.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox268.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox268.Value = "= Fields.CI4"
        Me.TextBox269.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox269.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox269.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox269.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox269.Style.Color = System.Drawing.Color.Black
        Me.TextBox269.Style.Font.Name = "Arial"
        Me.TextBox269.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox269.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox269.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox269.Value = "= Fields.AV4"
        Me.TextBox270.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox270.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox270.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox270.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox270.Style.Color = System.Drawing.Color.Black
        Me.TextBox270.Style.Font.Name = "Arial"
        Me.TextBox270.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox270.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox270.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox270.Value = "= Fields.FJ5"
        Me.TextBox271.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox271.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox271.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox271.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox271.Style.Color = System.Drawing.Color.Black
        Me.TextBox271.Style.Font.Name = "Arial"
        Me.TextBox271.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox271.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox271.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox271.Value = "= Fields.FI5"
        Me.TextBox272.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox272.Name = "TextBox272"
        Me.TextBox272.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox272.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox272.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox272.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox272.Style.Color = System.Drawing.Color.Black
        Me.TextBox272.Style.Font.Name = "Arial"
        Me.TextBox272.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox272.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox272.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox272.Value = "= Fields.CF5"
        Me.TextBox273.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox273.Name = "TextBox273"
        Me.TextBox273.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox273.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox273.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox273.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox273.Style.Color = System.Drawing.Color.Black
        Me.TextBox273.Style.Font.Name = "Arial"
        Me.TextBox273.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox273.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox273.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox273.Value = "= Fields.CI5"
        Me.TextBox274.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox274.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox274.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox274.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox274.Style.Color = System.Drawing.Color.Black
        Me.TextBox274.Style.Font.Name = "Arial"
        Me.TextBox274.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox274.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox274.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox274.Value = "= Fields.AV5"
        Me.TextBox275.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox275.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox275.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox275.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox275.Style.Color = System.Drawing.Color.Black
        Me.TextBox275.Style.Font.Name = "Arial"
        Me.TextBox275.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox275.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox275.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox275.Value = "= Fields.Al1"
        Me.TextBox276.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox276.Name = "TextBox276"
        Me.TextBox276.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox276.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox276.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox276.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox276.Style.Color = System.Drawing.Color.Black
        Me.TextBox276.Style.Font.Name = "Arial"
        Me.TextBox276.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox276.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox276.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox276.Value = "= Fields.Al2"
        Me.TextBox277.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox277.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox277.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox277.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox277.Style.Color = System.Drawing.Color.Black
        Me.TextBox277.Style.Font.Name = "Arial"
        Me.TextBox277.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox277.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox277.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox277.Value = "= Fields.Al3"
        Me.TextBox278.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox278.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox278.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox278.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox278.Style.Color = System.Drawing.Color.Black
        Me.TextBox278.Style.Font.Name = "Arial"
        Me.TextBox278.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox278.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox278.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox278.Value = "= Fields.Al4"
        Me.TextBox279.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox279.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox279.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox279.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox279.Style.Color = System.Drawing.Color.Black
        Me.TextBox279.Style.Font.Name = "Arial"
        Me.TextBox279.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox279.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox279.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox279.Value = "= Fields.Al5"
        Me.TextBox280.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
        Me.TextBox280.Name = "TextBox280"
        Me.TextBox280.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox280.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox280.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox280.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox280.Style.Color = System.Drawing.Color.Black
        Me.TextBox280.Style.Font.Name = "Arial"
        Me.TextBox280.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox280.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox280.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox280.Value = "= Fields.Al6"
        Me.TextBox281.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule226})
    End Sub

End Class
End Namespace
