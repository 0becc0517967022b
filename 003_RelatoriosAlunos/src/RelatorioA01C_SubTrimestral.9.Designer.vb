Namespace Relatorios.Alunos
Partial Class RelatorioA01C_SubTrimestral
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart8()
        Dim formattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule19 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule20 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule21 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule22 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule23 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule24 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule25 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule26 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule9.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule9.Style.Color = System.Drawing.Color.Navy
        formattingRule10.Filters.Add(New Telerik.Reporting.Filter("Disciplina8_4_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule10.Style.BackgroundColor = System.Drawing.Color.Salmon
        formattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule11.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox706.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule9, formattingRule10, formattingRule11})
        Me.TextBox706.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox706.KeepTogether = False
        Me.TextBox706.Name = "TextBox706"
        Me.TextBox706.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576), Telerik.Reporting.Drawing.Unit.Cm(0.40569436550140381))
        Me.TextBox706.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox706.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox706.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox706.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox706.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox706.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox706.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox706.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox706.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox706.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox706.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox706.Value = "= GetValue(Fields.Disciplina8_4_Professor)"
        Me.TextBox707.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox707.KeepTogether = False
        Me.TextBox707.Name = "TextBox707"
        Me.TextBox707.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815), Telerik.Reporting.Drawing.Unit.Cm(0.40569436550140381))
        Me.TextBox707.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox707.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox707.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox707.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox707.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox707.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox707.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox707.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox707.Value = "= GetValue(Fields.Disciplina8_4_Criterio)"
        formattingRule12.Filters.Add(New Telerik.Reporting.Filter("Disciplina8_3_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule12.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox708.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule12, formattingRule9, formattingRule11})
        Me.TextBox708.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox708.KeepTogether = False
        Me.TextBox708.Name = "TextBox708"
        Me.TextBox708.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815), Telerik.Reporting.Drawing.Unit.Cm(0.40569436550140381))
        Me.TextBox708.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox708.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox708.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox708.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox708.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox708.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox708.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox708.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox708.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox708.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox708.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox708.Value = "= GetValue(Fields.Disciplina8_3_Professor)"
        Me.TextBox709.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox709.KeepTogether = False
        Me.TextBox709.Name = "TextBox709"
        Me.TextBox709.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576), Telerik.Reporting.Drawing.Unit.Cm(0.40569436550140381))
        Me.TextBox709.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox709.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox709.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox709.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox709.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox709.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox709.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox709.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox709.Value = "= GetValue(Fields.Disciplina8_3_Criterio)"
        Me.TextBox710.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox710.KeepTogether = False
        Me.TextBox710.Name = "TextBox710"
        Me.TextBox710.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4978356361389161), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142))
        Me.TextBox710.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox710.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox710.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox710.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox710.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox710.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.TextBox710.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox710.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox710.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox710.Value = "=Fields.NumeroMatricula"
        Me.TextBox711.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox711.KeepTogether = False
        Me.TextBox711.Name = "TextBox711"
        Me.TextBox711.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5199999809265137), Telerik.Reporting.Drawing.Unit.Cm(0.40569430589675903))
        Me.TextBox711.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox711.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox711.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox711.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox711.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox711.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.TextBox711.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox711.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox711.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox711.Value = "=Fields.NomeAluno"
        formattingRule13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule13.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule13.Style.Color = System.Drawing.Color.Navy
        formattingRule14.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule14.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox712.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
        Me.TextBox712.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox712.KeepTogether = False
        Me.TextBox712.Name = "TextBox712"
        Me.TextBox712.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142))
        Me.TextBox712.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox712.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox712.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox712.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox712.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox712.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox712.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox712.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox712.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox712.Value = "= GetValue(Fields.Disciplina7_1_Criterio)"
        formattingRule15.Filters.Add(New Telerik.Reporting.Filter("Disciplina7_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule15.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox713.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule15, formattingRule13, formattingRule14})
        Me.TextBox713.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox713.KeepTogether = False
        Me.TextBox713.Name = "TextBox713"
        Me.TextBox713.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576), Telerik.Reporting.Drawing.Unit.Cm(0.40569430589675903))
        Me.TextBox713.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox713.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox713.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox713.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox713.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox713.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox713.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox713.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox713.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox713.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox713.Value = "= GetValue(Fields.Disciplina7_1_Professor)"
        Me.TextBox714.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox714.KeepTogether = False
        Me.TextBox714.Name = "TextBox714"
        Me.TextBox714.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000001668930054), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142))
        Me.TextBox714.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox714.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox714.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox714.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox714.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox714.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox714.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox714.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox714.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox714.Value = "= GetValue(Fields.Disciplina7_2_Criterio)"
        formattingRule16.Filters.Add(New Telerik.Reporting.Filter("Disciplina7_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule16.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox715.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule16, formattingRule13, formattingRule14})
        Me.TextBox715.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox715.KeepTogether = False
        Me.TextBox715.Name = "TextBox715"
        Me.TextBox715.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142))
        Me.TextBox715.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox715.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox715.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox715.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox715.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox715.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox715.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox715.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox715.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox715.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox715.Value = "= GetValue(Fields.Disciplina7_2_Professor)"
        Me.TextBox716.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox716.KeepTogether = False
        Me.TextBox716.Name = "TextBox716"
        Me.TextBox716.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815), Telerik.Reporting.Drawing.Unit.Cm(0.40569436550140381))
        Me.TextBox716.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox716.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox716.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox716.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox716.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox716.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox716.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox716.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox716.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox716.Value = "= GetValue(Fields.Disciplina7_3_Criterio)"
        formattingRule17.Filters.Add(New Telerik.Reporting.Filter("Disciplina7_3_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule17.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox717.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule17, formattingRule13, formattingRule14})
        Me.TextBox717.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox717.KeepTogether = False
        Me.TextBox717.Name = "TextBox717"
        Me.TextBox717.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815), Telerik.Reporting.Drawing.Unit.Cm(0.40569436550140381))
        Me.TextBox717.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox717.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox717.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox717.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox717.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox717.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox717.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox717.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox717.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox717.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox717.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox717.Value = "= GetValue(Fields.Disciplina7_3_Professor)"
        Me.TextBox718.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox718.KeepTogether = False
        Me.TextBox718.Name = "TextBox718"
        Me.TextBox718.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815), Telerik.Reporting.Drawing.Unit.Cm(0.40569436550140381))
        Me.TextBox718.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox718.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox718.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox718.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox718.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox718.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox718.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox718.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox718.Value = "= GetValue(Fields.Disciplina7_4_Criterio)"
        formattingRule18.Filters.Add(New Telerik.Reporting.Filter("Disciplina7_4_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule18.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox719.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule18, formattingRule14})
        Me.TextBox719.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox719.KeepTogether = False
        Me.TextBox719.Name = "TextBox719"
        Me.TextBox719.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142))
        Me.TextBox719.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox719.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox719.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox719.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox719.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox719.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox719.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox719.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox719.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox719.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox719.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox719.Value = "= GetValue(Fields.Disciplina7_4_Professor)"
        Me.TextBox720.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox720.KeepTogether = False
        Me.TextBox720.Name = "TextBox720"
        Me.TextBox720.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815), Telerik.Reporting.Drawing.Unit.Cm(0.40569436550140381))
        Me.TextBox720.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox720.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox720.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox720.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox720.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox720.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox720.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox720.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox720.Value = "= GetValue(Fields.Disciplina8_1_Criterio)"
        formattingRule19.Filters.Add(New Telerik.Reporting.Filter("Disciplina8_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule19.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox721.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19, formattingRule9, formattingRule11})
        Me.TextBox721.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox721.KeepTogether = False
        Me.TextBox721.Name = "TextBox721"
        Me.TextBox721.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000001668930054), Telerik.Reporting.Drawing.Unit.Cm(0.40569436550140381))
        Me.TextBox721.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox721.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox721.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox721.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox721.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox721.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox721.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox721.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox721.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox721.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox721.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox721.Value = "= GetValue(Fields.Disciplina8_1_Professor)"
        Me.TextBox722.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox722.KeepTogether = False
        Me.TextBox722.Name = "TextBox722"
        Me.TextBox722.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815), Telerik.Reporting.Drawing.Unit.Cm(0.40569436550140381))
        Me.TextBox722.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox722.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox722.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox722.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox722.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox722.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox722.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox722.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox722.Value = "= GetValue(Fields.Disciplina8_2_Criterio)"
        formattingRule20.Filters.Add(New Telerik.Reporting.Filter("Disciplina8_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule20.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox723.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule20, formattingRule9, formattingRule11})
        Me.TextBox723.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox723.KeepTogether = False
        Me.TextBox723.Name = "TextBox723"
        Me.TextBox723.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576), Telerik.Reporting.Drawing.Unit.Cm(0.40569436550140381))
        Me.TextBox723.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox723.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox723.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox723.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox723.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox723.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox723.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox723.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox723.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox723.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox723.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox723.Value = "= GetValue(Fields.Disciplina8_2_Professor)"
        formattingRule21.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule21.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule21.Style.Color = System.Drawing.Color.Navy
        formattingRule22.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule22.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule22.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox724.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule21, formattingRule22})
        Me.TextBox724.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox724.KeepTogether = False
        Me.TextBox724.Name = "TextBox724"
        Me.TextBox724.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142))
        Me.TextBox724.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox724.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox724.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox724.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox724.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox724.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox724.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox724.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox724.Value = "= GetValue(Fields.Disciplina11_1_Criterio)"
        formattingRule23.Filters.Add(New Telerik.Reporting.Filter("Disciplina11_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule23.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox725.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule21, formattingRule22})
        Me.TextBox725.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox725.KeepTogether = False
        Me.TextBox725.Name = "TextBox725"
        Me.TextBox725.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142))
        Me.TextBox725.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox725.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox725.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox725.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox725.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox725.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox725.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox725.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox725.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox725.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox725.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox725.Value = "= GetValue(Fields.Disciplina11_1_Professor)"
        Me.TextBox726.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox726.KeepTogether = False
        Me.TextBox726.Name = "TextBox726"
        Me.TextBox726.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142))
        Me.TextBox726.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox726.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox726.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox726.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox726.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox726.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox726.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox726.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox726.Value = "= GetValue(Fields.Disciplina11_2_Criterio)"
        formattingRule24.Filters.Add(New Telerik.Reporting.Filter("Disciplina11_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule24.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox727.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule24, formattingRule21, formattingRule22})
        Me.TextBox727.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox727.KeepTogether = False
        Me.TextBox727.Name = "TextBox727"
        Me.TextBox727.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142))
        Me.TextBox727.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox727.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox727.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox727.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox727.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox727.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox727.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox727.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox727.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox727.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox727.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox727.TextWrap = True
        Me.TextBox727.Value = "= GetValue(Fields.Disciplina11_2_Professor)"
        Me.TextBox728.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox728.KeepTogether = False
        Me.TextBox728.Name = "TextBox728"
        Me.TextBox728.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142))
        Me.TextBox728.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox728.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox728.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox728.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox728.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox728.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox728.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox728.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox728.Value = "= GetValue(Fields.Disciplina11_3_Criterio)"
        formattingRule25.Filters.Add(New Telerik.Reporting.Filter("Disciplina11_3_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule25.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox729.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule25, formattingRule21, formattingRule22})
        Me.TextBox729.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox729.KeepTogether = False
        Me.TextBox729.Name = "TextBox729"
        Me.TextBox729.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142))
        Me.TextBox729.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox729.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox729.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox729.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox729.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox729.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox729.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox729.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox729.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox729.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox729.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox729.Value = "= GetValue(Fields.Disciplina11_3_Professor)"
        Me.TextBox730.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox730.KeepTogether = False
        Me.TextBox730.Name = "TextBox730"
        Me.TextBox730.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142))
        Me.TextBox730.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox730.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox730.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox730.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox730.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox730.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox730.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox730.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox730.Value = "= GetValue(Fields.Disciplina11_4_Criterio)"
        formattingRule26.Filters.Add(New Telerik.Reporting.Filter("Disciplina11_4_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule26.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox731.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule26, formattingRule21, formattingRule22})
        Me.TextBox731.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox731.KeepTogether = False
        Me.TextBox731.Name = "TextBox731"
        Me.TextBox731.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142))
        Me.TextBox731.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox731.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox731.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox731.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox731.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
    End Sub
End Class
End Namespace
