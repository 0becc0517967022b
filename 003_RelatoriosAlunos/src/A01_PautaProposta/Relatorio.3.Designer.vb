Namespace Relatorios.Alunos.A01_PautaProposta
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart4()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule1.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        FormattingRule1.Style.Color = System.Drawing.Color.Navy
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule2.Style.BackgroundColor = System.Drawing.Color.White
        FormattingRule2.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        FormattingRule2.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox174.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.999998927116394R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox174.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox174.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox174.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox174.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox174.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox174.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox174.Style.Color = System.Drawing.Color.Black
        Me.TextBox174.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox174.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox174.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox174.Value = "= Fields.NMatricula"
        Me.TextBox12.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.999993324279785R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox12.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox12.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox12.Style.Color = System.Drawing.Color.Black
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "= Fields.Nome"
        Me.TextBox13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5499992966651917R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox13.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox13.Style.Color = System.Drawing.Color.Black
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "= Fields.FJ1"
        Me.TextBox43.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5499992966651917R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox43.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox43.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox43.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox43.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox43.Style.Color = System.Drawing.Color.Black
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "= Fields.FI1"
        Me.TextBox56.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5499996542930603R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox56.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox56.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox56.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox56.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox56.Style.Color = System.Drawing.Color.Black
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.Value = "= Fields.CF1"
        Me.TextBox59.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5499996542930603R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox59.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox59.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox59.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox59.Style.Color = System.Drawing.Color.Black
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.Value = "= Fields.FJ2"
        Me.TextBox58.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5499996542930603R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox58.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox58.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox58.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox58.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox58.Style.Color = System.Drawing.Color.Black
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.Value = "= Fields.FI2"
        Me.TextBox57.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5499996542930603R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox57.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox57.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox57.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox57.Style.Color = System.Drawing.Color.Black
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.Value = "= Fields.CF2"
        Me.TextBox65.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5499996542930603R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox65.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox65.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox65.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox65.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox65.Style.Color = System.Drawing.Color.Black
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox65.Value = "= Fields.FJ3"
        Me.TextBox64.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5499996542930603R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox64.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox64.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox64.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox64.Style.Color = System.Drawing.Color.Black
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.Value = "= Fields.FI3"
        Me.TextBox63.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5499996542930603R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox63.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox63.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox63.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox63.Style.Color = System.Drawing.Color.Black
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.Value = "= Fields.CF3"
        Me.TextBox60.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5499996542930603R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox60.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox60.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox60.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox60.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox60.Style.Color = System.Drawing.Color.Black
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "= Fields.FJ4"
        Me.TextBox61.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5499992966651917R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox61.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox61.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox61.Style.Color = System.Drawing.Color.Black
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.Value = "= Fields.FI4"
        Me.TextBox62.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5499996542930603R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox62.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox62.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox62.Style.Color = System.Drawing.Color.Black
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.Value = "= Fields.CF4"
        Me.TextBox77.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5499996542930603R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox77.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox77.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox77.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox77.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox77.Style.Color = System.Drawing.Color.Black
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.Value = "= Fields.FJ5"
        Me.TextBox76.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5499996542930603R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox76.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox76.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox76.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox76.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox76.Style.Color = System.Drawing.Color.Black
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox76.Value = "= Fields.FI5"
        Me.TextBox75.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5499996542930603R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox75.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox75.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox75.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox75.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox75.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox75.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox75.Style.Color = System.Drawing.Color.Black
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox75.Value = "= Fields.CF5"
        Me.TextBox72.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5499996542930603R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox72.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox72.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox72.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox72.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox72.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox72.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox72.Style.Color = System.Drawing.Color.Black
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox72.Value = "= Fields.FJ6"
        Me.TextBox73.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5499996542930603R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox73.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox73.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox73.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox73.Style.Color = System.Drawing.Color.Black
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.Value = "= Fields.FI6"
        Me.TextBox74.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox74.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox74.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox74.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox74.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox74.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox74.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox74.Style.Color = System.Drawing.Color.Black
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox74.Value = "= Fields.CF6"
        Me.TextBox66.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox66.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox66.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox66.Style.Color = System.Drawing.Color.Black
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "= Fields.FJ7"
        Me.TextBox67.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox67.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox67.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox67.Style.Color = System.Drawing.Color.Black
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.Value = "= Fields.FI7"
        Me.TextBox68.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox68.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox68.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox68.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox68.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox68.Style.Color = System.Drawing.Color.Black
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.Value = "= Fields.CF7"
        Me.TextBox71.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox71.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox71.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox71.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox71.Style.Color = System.Drawing.Color.Black
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.Value = "= Fields.FJ8"
        Me.TextBox70.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox70.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox70.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox70.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox70.Style.Color = System.Drawing.Color.Black
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.Value = "= Fields.FI8"
        Me.TextBox69.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox69.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox69.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox69.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox69.Style.Color = System.Drawing.Color.Black
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.Value = "= Fields.CF8"
        Me.TextBox83.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox83.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox83.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox83.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox83.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox83.Style.Color = System.Drawing.Color.Black
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox83.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox83.Value = "= Fields.FJ9"
        Me.TextBox82.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox82.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox82.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox82.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox82.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox82.Style.Color = System.Drawing.Color.Black
        Me.TextBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox82.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox82.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox82.Value = "= Fields.FI9"
        Me.TextBox81.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox81.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox81.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox81.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox81.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox81.Style.Color = System.Drawing.Color.Black
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox81.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox81.Value = "= Fields.CF9"
        Me.TextBox78.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox78.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox78.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox78.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox78.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox78.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox78.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox78.Style.Color = System.Drawing.Color.Black
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "= Fields.FJ10"
        Me.TextBox79.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox79.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox79.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox79.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox79.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox79.Style.Color = System.Drawing.Color.Black
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.Value = "= Fields.FI10"
        Me.TextBox80.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox80.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox80.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox80.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox80.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox80.Style.Color = System.Drawing.Color.Black
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Value = "= Fields.CF10"
        Me.TextBox54.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.132291793823242R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox54.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox54.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox54.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox54.Style.Color = System.Drawing.Color.Black
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = "= Fields.Averbamentos"
        Me.TextBox53.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
    End Sub
End Class
End Namespace
