Namespace Relatorios.Alunos.SEC015
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart19()
        Dim formattingRule21 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRuleArray28 As Telerik.Reporting.Drawing.FormattingRule()
        formattingRule21.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule21.Style.Color = System.Drawing.Color.Navy
        formattingRule21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRuleArray28 = New Telerik.Reporting.Drawing.FormattingRule(0) {}
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox494.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox494.Name = "TextBox494"
        Me.TextBox494.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox494.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox494.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox494.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox494.Style.Color = System.Drawing.Color.Black
        Me.TextBox494.Style.Font.Name = "Arial"
        Me.TextBox494.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox494.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox494.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox494.Value = "= Fields.FJ1"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox495.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox495.Name = "TextBox495"
        Me.TextBox495.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox495.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox495.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox495.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox495.Style.Color = System.Drawing.Color.Black
        Me.TextBox495.Style.Font.Name = "Arial"
        Me.TextBox495.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox495.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox495.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox495.Value = "= Fields.FI1"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox496.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox496.Name = "TextBox496"
        Me.TextBox496.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox496.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox496.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox496.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox496.Style.Color = System.Drawing.Color.Black
        Me.TextBox496.Style.Font.Name = "Arial"
        Me.TextBox496.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox496.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox496.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox496.Value = "= Fields.CF1"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox497.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox497.Name = "TextBox497"
        Me.TextBox497.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.85875010490417486R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox497.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox497.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox497.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox497.Style.Color = System.Drawing.Color.Black
        Me.TextBox497.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox497.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox497.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox497.Value = "= Fields.NProcesso"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox498.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox498.Name = "TextBox498"
        Me.TextBox498.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox498.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox498.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox498.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox498.Style.Color = System.Drawing.Color.Black
        Me.TextBox498.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox498.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox498.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox498.Value = "= Fields.Averbamentos"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox499.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox499.Name = "TextBox499"
        Me.TextBox499.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox499.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox499.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox499.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox499.Style.Color = System.Drawing.Color.Black
        Me.TextBox499.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox499.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox499.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox499.Value = "= Fields.Pat"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox500.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox500.Name = "TextBox500"
        Me.TextBox500.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox500.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox500.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox500.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox500.Style.Color = System.Drawing.Color.Black
        Me.TextBox500.Style.Font.Name = "Arial"
        Me.TextBox500.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox500.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox500.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox500.Value = "= Fields.AV9"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox501.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox501.Name = "TextBox501"
        Me.TextBox501.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox501.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox501.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox501.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox501.Style.Color = System.Drawing.Color.Black
        Me.TextBox501.Style.Font.Name = "Arial"
        Me.TextBox501.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox501.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox501.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox501.Value = "= Fields.CI9"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox502.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox502.Name = "TextBox502"
        Me.TextBox502.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox502.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox502.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox502.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox502.Style.Color = System.Drawing.Color.Black
        Me.TextBox502.Style.Font.Name = "Arial"
        Me.TextBox502.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox502.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox502.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox502.Value = "= Fields.CF9"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox503.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox503.Name = "TextBox503"
        Me.TextBox503.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox503.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox503.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox503.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox503.Style.Color = System.Drawing.Color.Black
        Me.TextBox503.Style.Font.Name = "Arial"
        Me.TextBox503.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox503.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox503.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox503.Value = "= Fields.FI9"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox504.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox504.Name = "TextBox504"
        Me.TextBox504.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox504.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox504.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox504.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox504.Style.Color = System.Drawing.Color.Black
        Me.TextBox504.Style.Font.Name = "Arial"
        Me.TextBox504.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox504.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox504.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox504.Value = "= Fields.FJ9"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox505.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox505.Name = "TextBox505"
        Me.TextBox505.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox505.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox505.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox505.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox505.Style.Color = System.Drawing.Color.Black
        Me.TextBox505.Style.Font.Name = "Arial"
        Me.TextBox505.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox505.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox505.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox505.Value = "= Fields.AV8"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox506.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox506.Name = "TextBox506"
        Me.TextBox506.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox506.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox506.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox506.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox506.Style.Color = System.Drawing.Color.Black
        Me.TextBox506.Style.Font.Name = "Arial"
        Me.TextBox506.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox506.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox506.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox506.Value = "= Fields.CI8"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox507.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox507.Name = "TextBox507"
        Me.TextBox507.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox507.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox507.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox507.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox507.Style.Color = System.Drawing.Color.Black
        Me.TextBox507.Style.Font.Name = "Arial"
        Me.TextBox507.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox507.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox507.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox507.Value = "= Fields.CF8"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox508.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox508.Name = "TextBox508"
        Me.TextBox508.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox508.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox508.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox508.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox508.Style.Color = System.Drawing.Color.Black
        Me.TextBox508.Style.Font.Name = "Arial"
        Me.TextBox508.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox508.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox508.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox508.Value = "= Fields.FI8"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox509.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox509.Name = "TextBox509"
        Me.TextBox509.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox509.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox509.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox509.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox509.Style.Color = System.Drawing.Color.Black
        Me.TextBox509.Style.Font.Name = "Arial"
        Me.TextBox509.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox509.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox509.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox509.Value = "= Fields.FJ8"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox510.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox510.Name = "TextBox510"
        Me.TextBox510.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox510.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox510.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox510.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox510.Style.Color = System.Drawing.Color.Black
        Me.TextBox510.Style.Font.Name = "Arial"
        Me.TextBox510.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox510.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox510.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox510.Value = "= Fields.AV7"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox511.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox511.Name = "TextBox511"
        Me.TextBox511.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox511.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox511.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox511.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox511.Style.Color = System.Drawing.Color.Black
        Me.TextBox511.Style.Font.Name = "Arial"
        Me.TextBox511.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox511.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox511.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox511.Value = "= Fields.CI7"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox512.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox512.Name = "TextBox512"
        Me.TextBox512.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox512.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox512.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox512.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox512.Style.Color = System.Drawing.Color.Black
        Me.TextBox512.Style.Font.Name = "Arial"
        Me.TextBox512.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox512.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox512.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox512.Value = "= Fields.CF7"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox513.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox513.Name = "TextBox513"
        Me.TextBox513.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox513.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox513.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox513.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox513.Style.Color = System.Drawing.Color.Black
        Me.TextBox513.Style.Font.Name = "Arial"
        Me.TextBox513.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox513.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox513.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox513.Value = "= Fields.FI7"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox514.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox514.Name = "TextBox514"
        Me.TextBox514.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox514.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox514.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox514.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox514.Style.Color = System.Drawing.Color.Black
        Me.TextBox514.Style.Font.Name = "Arial"
        Me.TextBox514.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox514.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox514.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox514.Value = "= Fields.FJ7"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox515.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox515.Name = "TextBox515"
        Me.TextBox515.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox515.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox515.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox515.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox515.Style.Color = System.Drawing.Color.Black
        Me.TextBox515.Style.Font.Name = "Arial"
        Me.TextBox515.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox515.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox515.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox515.Value = "= Fields.AV6"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox516.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox516.Name = "TextBox516"
        Me.TextBox516.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox516.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox516.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox516.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox516.Style.Color = System.Drawing.Color.Black
        Me.TextBox516.Style.Font.Name = "Arial"
        Me.TextBox516.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox516.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox516.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox516.Value = "= Fields.CI6"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox517.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox517.Name = "TextBox517"
        Me.TextBox517.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox517.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox517.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox517.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox517.Style.Color = System.Drawing.Color.Black
        Me.TextBox517.Style.Font.Name = "Arial"
        Me.TextBox517.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox517.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox517.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox517.Value = "= Fields.CF6"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox518.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox518.Name = "TextBox518"
        Me.TextBox518.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox518.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox518.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox518.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox518.Style.Color = System.Drawing.Color.Black
        Me.TextBox518.Style.Font.Name = "Arial"
        Me.TextBox518.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox518.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox518.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox518.Value = "= Fields.FI6"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox519.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox519.Name = "TextBox519"
        Me.TextBox519.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox519.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox519.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox519.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox519.Style.Color = System.Drawing.Color.Black
        Me.TextBox519.Style.Font.Name = "Arial"
        Me.TextBox519.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox519.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox519.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox519.Value = "= Fields.FJ6"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox520.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox520.Name = "TextBox520"
        Me.TextBox520.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox520.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox520.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox520.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox520.Style.Color = System.Drawing.Color.Black
        Me.TextBox520.Style.Font.Name = "Arial"
        Me.TextBox520.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox520.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox520.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox520.Value = "= Fields.CI1"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox521.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox521.Name = "TextBox521"
        Me.TextBox521.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox521.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox521.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox521.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox521.Style.Color = System.Drawing.Color.Black
        Me.TextBox521.Style.Font.Name = "Arial"
        Me.TextBox521.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox521.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox521.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox521.Value = "= Fields.AV1"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox522.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox522.Name = "TextBox522"
        Me.TextBox522.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox522.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox522.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox522.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox522.Style.Color = System.Drawing.Color.Black
        Me.TextBox522.Style.Font.Name = "Arial"
        Me.TextBox522.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox522.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox522.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox522.Value = "= Fields.FJ2"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox523.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox523.Name = "TextBox523"
        Me.TextBox523.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox523.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox523.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox523.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox523.Style.Color = System.Drawing.Color.Black
        Me.TextBox523.Style.Font.Name = "Arial"
        Me.TextBox523.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox523.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox523.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox523.Value = "= Fields.FI2"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox524.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox524.Name = "TextBox524"
        Me.TextBox524.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox524.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox524.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox524.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox524.Style.Color = System.Drawing.Color.Black
        Me.TextBox524.Style.Font.Name = "Arial"
        Me.TextBox524.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox524.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox524.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox524.Value = "= Fields.CF2"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox525.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox525.Name = "TextBox525"
        Me.TextBox525.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox525.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox525.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox525.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox525.Style.Color = System.Drawing.Color.Black
        Me.TextBox525.Style.Font.Name = "Arial"
        Me.TextBox525.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox525.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox525.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox525.Value = "= Fields.CI2"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox526.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox526.Name = "TextBox526"
        Me.TextBox526.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R))
        Me.TextBox526.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox526.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox526.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox526.Style.Color = System.Drawing.Color.Black
        Me.TextBox526.Style.Font.Name = "Arial"
        Me.TextBox526.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox526.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox526.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox526.Value = "= Fields.AV2"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox527.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox527.Name = "TextBox527"
        Me.TextBox527.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox527.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox527.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox527.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox527.Style.Color = System.Drawing.Color.Black
        Me.TextBox527.Style.Font.Name = "Arial"
        Me.TextBox527.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox527.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox527.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox527.Value = "= Fields.FJ3"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox528.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox528.Name = "TextBox528"
        Me.TextBox528.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox528.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox528.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox528.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox528.Style.Color = System.Drawing.Color.Black
        Me.TextBox528.Style.Font.Name = "Arial"
        Me.TextBox528.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox528.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox528.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox528.Value = "= Fields.FI3"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox529.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox529.Name = "TextBox529"
        Me.TextBox529.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox529.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox529.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox529.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox529.Style.Color = System.Drawing.Color.Black
        Me.TextBox529.Style.Font.Name = "Arial"
        Me.TextBox529.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox529.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox529.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox529.Value = "= Fields.CF3"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox530.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox530.Name = "TextBox530"
        Me.TextBox530.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox530.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox530.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox530.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox530.Style.Color = System.Drawing.Color.Black
        Me.TextBox530.Style.Font.Name = "Arial"
        Me.TextBox530.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox530.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox530.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox530.Value = "= Fields.CI3"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox531.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox531.Name = "TextBox531"
        Me.TextBox531.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox531.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox531.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox531.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox531.Style.Color = System.Drawing.Color.Black
        Me.TextBox531.Style.Font.Name = "Arial"
        Me.TextBox531.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox531.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox531.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox531.Value = "= Fields.AV3"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox532.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox532.Name = "TextBox532"
        Me.TextBox532.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox532.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox532.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox532.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox532.Style.Color = System.Drawing.Color.Black
        Me.TextBox532.Style.Font.Name = "Arial"
        Me.TextBox532.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox532.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox532.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox532.Value = "= Fields.FJ4"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox533.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox533.Name = "TextBox533"
        Me.TextBox533.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox533.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox533.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox533.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox533.Style.Color = System.Drawing.Color.Black
        Me.TextBox533.Style.Font.Name = "Arial"
        Me.TextBox533.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox533.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox533.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox533.Value = "= Fields.FI4"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox534.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox534.Name = "TextBox534"
        Me.TextBox534.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox534.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox534.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox534.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox534.Style.Color = System.Drawing.Color.Black
        Me.TextBox534.Style.Font.Name = "Arial"
        Me.TextBox534.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox534.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox534.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox534.Value = "= Fields.CF4"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox535.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox535.Name = "TextBox535"
        Me.TextBox535.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox535.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox535.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox535.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox535.Style.Color = System.Drawing.Color.Black
        Me.TextBox535.Style.Font.Name = "Arial"
        Me.TextBox535.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox535.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox535.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox535.Value = "= Fields.CI4"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox536.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox536.Name = "TextBox536"
        Me.TextBox536.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox536.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox536.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox536.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox536.Style.Color = System.Drawing.Color.Black
        Me.TextBox536.Style.Font.Name = "Arial"
        Me.TextBox536.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox536.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox536.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox536.Value = "= Fields.AV4"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox537.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox537.Name = "TextBox537"
        Me.TextBox537.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox537.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox537.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox537.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox537.Style.Color = System.Drawing.Color.Black
        Me.TextBox537.Style.Font.Name = "Arial"
        Me.TextBox537.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox537.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox537.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox537.Value = "= Fields.FJ5"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox538.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox538.Name = "TextBox538"
        Me.TextBox538.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox538.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox538.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox538.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox538.Style.Color = System.Drawing.Color.Black
        Me.TextBox538.Style.Font.Name = "Arial"
        Me.TextBox538.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox538.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox538.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox538.Value = "= Fields.FI5"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox539.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox539.Name = "TextBox539"
        Me.TextBox539.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox539.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox539.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox539.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox539.Style.Color = System.Drawing.Color.Black
        Me.TextBox539.Style.Font.Name = "Arial"
        Me.TextBox539.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox539.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox539.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox539.Value = "= Fields.CF5"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox540.ConditionalFormatting.AddRange(formattingRuleArray28)
        Me.TextBox540.Name = "TextBox540"
        Me.TextBox540.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox540.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox540.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox540.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox540.Style.Color = System.Drawing.Color.Black
        Me.TextBox540.Style.Font.Name = "Arial"
        Me.TextBox540.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox540.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox540.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox540.Value = "= Fields.CI5"
        formattingRuleArray28(0) = formattingRule21
        Me.TextBox541.ConditionalFormatting.AddRange(formattingRuleArray28)
    End Sub
End Class
End Namespace
