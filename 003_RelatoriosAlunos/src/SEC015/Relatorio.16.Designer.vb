Namespace Relatorios.Alunos.SEC015
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart23()
        Dim formattingRule183 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule183.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule183.Style.Color = System.Drawing.Color.Navy
        formattingRule183.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule183.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox612.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox612.Name = "TextBox612"
        Me.TextBox612.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox612.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox612.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox612.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox612.Style.Color = System.Drawing.Color.Black
        Me.TextBox612.Style.Font.Name = "Arial"
        Me.TextBox612.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox612.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox612.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox612.Value = "= Fields.FJ1"
        Me.TextBox613.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox613.Name = "TextBox613"
        Me.TextBox613.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox613.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox613.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox613.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox613.Style.Color = System.Drawing.Color.Black
        Me.TextBox613.Style.Font.Name = "Arial"
        Me.TextBox613.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox613.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox613.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox613.Value = "= Fields.FI1"
        Me.TextBox614.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox614.Name = "TextBox614"
        Me.TextBox614.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox614.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox614.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox614.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox614.Style.Color = System.Drawing.Color.Black
        Me.TextBox614.Style.Font.Name = "Arial"
        Me.TextBox614.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox614.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox614.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox614.Value = "= Fields.CF1"
        Me.TextBox615.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox615.Name = "TextBox615"
        Me.TextBox615.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8587501049041748R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox615.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox615.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox615.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox615.Style.Color = System.Drawing.Color.Black
        Me.TextBox615.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox615.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox615.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox615.Value = "= Fields.NProcesso"
        Me.TextBox616.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox616.Name = "TextBox616"
        Me.TextBox616.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox616.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox616.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox616.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox616.Style.Color = System.Drawing.Color.Black
        Me.TextBox616.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox616.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox616.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox616.Value = "= Fields.Averbamentos"
        Me.TextBox617.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox617.Name = "TextBox617"
        Me.TextBox617.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox617.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox617.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox617.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox617.Style.Color = System.Drawing.Color.Black
        Me.TextBox617.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox617.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox617.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox617.Value = "= Fields.Pat"
        Me.TextBox618.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox618.Name = "TextBox618"
        Me.TextBox618.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox618.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox618.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox618.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox618.Style.Color = System.Drawing.Color.Black
        Me.TextBox618.Style.Font.Name = "Arial"
        Me.TextBox618.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox618.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox618.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox618.Value = "= Fields.AV9"
        Me.TextBox619.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox619.Name = "TextBox619"
        Me.TextBox619.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox619.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox619.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox619.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox619.Style.Color = System.Drawing.Color.Black
        Me.TextBox619.Style.Font.Name = "Arial"
        Me.TextBox619.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox619.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox619.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox619.Value = "= Fields.CI9"
        Me.TextBox620.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox620.Name = "TextBox620"
        Me.TextBox620.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox620.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox620.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox620.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox620.Style.Color = System.Drawing.Color.Black
        Me.TextBox620.Style.Font.Name = "Arial"
        Me.TextBox620.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox620.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox620.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox620.Value = "= Fields.CF9"
        Me.TextBox621.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox621.Name = "TextBox621"
        Me.TextBox621.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox621.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox621.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox621.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox621.Style.Color = System.Drawing.Color.Black
        Me.TextBox621.Style.Font.Name = "Arial"
        Me.TextBox621.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox621.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox621.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox621.Value = "= Fields.FI9"
        Me.TextBox622.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox622.Name = "TextBox622"
        Me.TextBox622.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox622.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox622.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox622.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox622.Style.Color = System.Drawing.Color.Black
        Me.TextBox622.Style.Font.Name = "Arial"
        Me.TextBox622.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox622.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox622.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox622.Value = "= Fields.FJ9"
        Me.TextBox623.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox623.Name = "TextBox623"
        Me.TextBox623.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox623.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox623.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox623.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox623.Style.Color = System.Drawing.Color.Black
        Me.TextBox623.Style.Font.Name = "Arial"
        Me.TextBox623.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox623.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox623.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox623.Value = "= Fields.AV8"
        Me.TextBox624.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox624.Name = "TextBox624"
        Me.TextBox624.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox624.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox624.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox624.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox624.Style.Color = System.Drawing.Color.Black
        Me.TextBox624.Style.Font.Name = "Arial"
        Me.TextBox624.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox624.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox624.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox624.Value = "= Fields.CI8"
        Me.TextBox625.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox625.Name = "TextBox625"
        Me.TextBox625.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox625.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox625.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox625.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox625.Style.Color = System.Drawing.Color.Black
        Me.TextBox625.Style.Font.Name = "Arial"
        Me.TextBox625.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox625.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox625.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox625.Value = "= Fields.CF8"
        Me.TextBox626.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox626.Name = "TextBox626"
        Me.TextBox626.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox626.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox626.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox626.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox626.Style.Color = System.Drawing.Color.Black
        Me.TextBox626.Style.Font.Name = "Arial"
        Me.TextBox626.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox626.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox626.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox626.Value = "= Fields.FI8"
        Me.TextBox627.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox627.Name = "TextBox627"
        Me.TextBox627.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox627.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox627.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox627.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox627.Style.Color = System.Drawing.Color.Black
        Me.TextBox627.Style.Font.Name = "Arial"
        Me.TextBox627.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox627.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox627.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox627.Value = "= Fields.FJ8"
        Me.TextBox628.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox628.Name = "TextBox628"
        Me.TextBox628.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox628.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox628.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox628.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox628.Style.Color = System.Drawing.Color.Black
        Me.TextBox628.Style.Font.Name = "Arial"
        Me.TextBox628.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox628.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox628.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox628.Value = "= Fields.AV7"
        Me.TextBox629.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox629.Name = "TextBox629"
        Me.TextBox629.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox629.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox629.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox629.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox629.Style.Color = System.Drawing.Color.Black
        Me.TextBox629.Style.Font.Name = "Arial"
        Me.TextBox629.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox629.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox629.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox629.Value = "= Fields.CI7"
        Me.TextBox630.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox630.Name = "TextBox630"
        Me.TextBox630.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox630.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox630.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox630.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox630.Style.Color = System.Drawing.Color.Black
        Me.TextBox630.Style.Font.Name = "Arial"
        Me.TextBox630.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox630.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox630.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox630.Value = "= Fields.CF7"
        Me.TextBox631.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox631.Name = "TextBox631"
        Me.TextBox631.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox631.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox631.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox631.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox631.Style.Color = System.Drawing.Color.Black
        Me.TextBox631.Style.Font.Name = "Arial"
        Me.TextBox631.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox631.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox631.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox631.Value = "= Fields.FI7"
        Me.TextBox632.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox632.Name = "TextBox632"
        Me.TextBox632.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox632.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox632.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox632.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox632.Style.Color = System.Drawing.Color.Black
        Me.TextBox632.Style.Font.Name = "Arial"
        Me.TextBox632.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox632.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox632.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox632.Value = "= Fields.FJ7"
        Me.TextBox633.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox633.Name = "TextBox633"
        Me.TextBox633.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox633.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox633.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox633.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox633.Style.Color = System.Drawing.Color.Black
        Me.TextBox633.Style.Font.Name = "Arial"
        Me.TextBox633.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox633.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox633.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox633.Value = "= Fields.AV6"
        Me.TextBox634.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox634.Name = "TextBox634"
        Me.TextBox634.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox634.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox634.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox634.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox634.Style.Color = System.Drawing.Color.Black
        Me.TextBox634.Style.Font.Name = "Arial"
        Me.TextBox634.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox634.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox634.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox634.Value = "= Fields.CI6"
        Me.TextBox635.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox635.Name = "TextBox635"
        Me.TextBox635.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox635.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox635.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox635.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox635.Style.Color = System.Drawing.Color.Black
        Me.TextBox635.Style.Font.Name = "Arial"
        Me.TextBox635.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox635.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox635.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox635.Value = "= Fields.CF6"
        Me.TextBox636.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox636.Name = "TextBox636"
        Me.TextBox636.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox636.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox636.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox636.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox636.Style.Color = System.Drawing.Color.Black
        Me.TextBox636.Style.Font.Name = "Arial"
        Me.TextBox636.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox636.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox636.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox636.Value = "= Fields.FI6"
        Me.TextBox637.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox637.Name = "TextBox637"
        Me.TextBox637.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox637.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox637.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox637.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox637.Style.Color = System.Drawing.Color.Black
        Me.TextBox637.Style.Font.Name = "Arial"
        Me.TextBox637.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox637.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox637.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox637.Value = "= Fields.FJ6"
        Me.TextBox638.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox638.Name = "TextBox638"
        Me.TextBox638.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox638.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox638.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox638.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox638.Style.Color = System.Drawing.Color.Black
        Me.TextBox638.Style.Font.Name = "Arial"
        Me.TextBox638.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox638.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox638.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox638.Value = "= Fields.CI1"
        Me.TextBox639.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox639.Name = "TextBox639"
        Me.TextBox639.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox639.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox639.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox639.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox639.Style.Color = System.Drawing.Color.Black
        Me.TextBox639.Style.Font.Name = "Arial"
        Me.TextBox639.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox639.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox639.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox639.Value = "= Fields.AV1"
        Me.TextBox640.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox640.Name = "TextBox640"
        Me.TextBox640.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox640.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox640.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox640.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox640.Style.Color = System.Drawing.Color.Black
        Me.TextBox640.Style.Font.Name = "Arial"
        Me.TextBox640.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox640.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox640.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox640.Value = "= Fields.FJ2"
        Me.TextBox641.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox641.Name = "TextBox641"
        Me.TextBox641.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox641.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox641.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox641.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox641.Style.Color = System.Drawing.Color.Black
        Me.TextBox641.Style.Font.Name = "Arial"
        Me.TextBox641.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox641.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox641.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox641.Value = "= Fields.FI2"
        Me.TextBox642.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox642.Name = "TextBox642"
        Me.TextBox642.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox642.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox642.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox642.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox642.Style.Color = System.Drawing.Color.Black
        Me.TextBox642.Style.Font.Name = "Arial"
        Me.TextBox642.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox642.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox642.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox642.Value = "= Fields.CF2"
        Me.TextBox643.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox643.Name = "TextBox643"
        Me.TextBox643.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox643.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox643.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox643.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox643.Style.Color = System.Drawing.Color.Black
        Me.TextBox643.Style.Font.Name = "Arial"
        Me.TextBox643.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox643.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox643.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox643.Value = "= Fields.CI2"
        Me.TextBox644.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox644.Name = "TextBox644"
        Me.TextBox644.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R))
        Me.TextBox644.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox644.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox644.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox644.Style.Color = System.Drawing.Color.Black
        Me.TextBox644.Style.Font.Name = "Arial"
        Me.TextBox644.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox644.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox644.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox644.Value = "= Fields.AV2"
        Me.TextBox645.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox645.Name = "TextBox645"
        Me.TextBox645.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox645.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox645.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox645.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox645.Style.Color = System.Drawing.Color.Black
        Me.TextBox645.Style.Font.Name = "Arial"
        Me.TextBox645.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox645.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox645.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox645.Value = "= Fields.FJ3"
        Me.TextBox646.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox646.Name = "TextBox646"
        Me.TextBox646.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox646.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox646.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox646.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox646.Style.Color = System.Drawing.Color.Black
        Me.TextBox646.Style.Font.Name = "Arial"
        Me.TextBox646.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox646.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox646.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox646.Value = "= Fields.FI3"
        Me.TextBox647.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox647.Name = "TextBox647"
        Me.TextBox647.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox647.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox647.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox647.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox647.Style.Color = System.Drawing.Color.Black
        Me.TextBox647.Style.Font.Name = "Arial"
        Me.TextBox647.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox647.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox647.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox647.Value = "= Fields.CF3"
        Me.TextBox648.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox648.Name = "TextBox648"
        Me.TextBox648.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox648.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox648.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox648.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox648.Style.Color = System.Drawing.Color.Black
        Me.TextBox648.Style.Font.Name = "Arial"
        Me.TextBox648.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox648.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox648.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox648.Value = "= Fields.CI3"
        Me.TextBox649.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox649.Name = "TextBox649"
        Me.TextBox649.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox649.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox649.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox649.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox649.Style.Color = System.Drawing.Color.Black
        Me.TextBox649.Style.Font.Name = "Arial"
        Me.TextBox649.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox649.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox649.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox649.Value = "= Fields.AV3"
        Me.TextBox650.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox650.Name = "TextBox650"
        Me.TextBox650.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox650.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox650.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox650.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox650.Style.Color = System.Drawing.Color.Black
        Me.TextBox650.Style.Font.Name = "Arial"
        Me.TextBox650.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox650.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox650.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox650.Value = "= Fields.FJ4"
        Me.TextBox651.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox651.Name = "TextBox651"
        Me.TextBox651.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox651.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox651.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox651.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox651.Style.Color = System.Drawing.Color.Black
        Me.TextBox651.Style.Font.Name = "Arial"
        Me.TextBox651.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox651.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox651.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox651.Value = "= Fields.FI4"
        Me.TextBox652.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox652.Name = "TextBox652"
        Me.TextBox652.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox652.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox652.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox652.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox652.Style.Color = System.Drawing.Color.Black
        Me.TextBox652.Style.Font.Name = "Arial"
        Me.TextBox652.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox652.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox652.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox652.Value = "= Fields.CF4"
        Me.TextBox653.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox653.Name = "TextBox653"
        Me.TextBox653.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox653.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox653.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox653.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox653.Style.Color = System.Drawing.Color.Black
        Me.TextBox653.Style.Font.Name = "Arial"
        Me.TextBox653.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox653.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox653.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox653.Value = "= Fields.CI4"
        Me.TextBox654.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox654.Name = "TextBox654"
        Me.TextBox654.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox654.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox654.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox654.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox654.Style.Color = System.Drawing.Color.Black
        Me.TextBox654.Style.Font.Name = "Arial"
        Me.TextBox654.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox654.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox654.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox654.Value = "= Fields.AV4"
        Me.TextBox655.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox655.Name = "TextBox655"
        Me.TextBox655.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox655.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox655.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox655.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox655.Style.Color = System.Drawing.Color.Black
        Me.TextBox655.Style.Font.Name = "Arial"
        Me.TextBox655.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox655.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox655.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox655.Value = "= Fields.FJ5"
        Me.TextBox656.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox656.Name = "TextBox656"
        Me.TextBox656.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox656.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox656.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox656.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox656.Style.Color = System.Drawing.Color.Black
        Me.TextBox656.Style.Font.Name = "Arial"
        Me.TextBox656.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox656.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox656.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox656.Value = "= Fields.FI5"
        Me.TextBox657.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox657.Name = "TextBox657"
        Me.TextBox657.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox657.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox657.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox657.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox657.Style.Color = System.Drawing.Color.Black
        Me.TextBox657.Style.Font.Name = "Arial"
        Me.TextBox657.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox657.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox657.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox657.Value = "= Fields.CF5"
        Me.TextBox658.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
        Me.TextBox658.Name = "TextBox658"
        Me.TextBox658.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox658.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox658.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox658.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox658.Style.Color = System.Drawing.Color.Black
        Me.TextBox658.Style.Font.Name = "Arial"
        Me.TextBox658.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox658.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox658.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox658.Value = "= Fields.CI5"
        Me.TextBox659.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule183})
    End Sub
End Class
End Namespace
