Namespace Relatorios.Alunos
Partial Public Class RelatorioA01C_SubTrimestral
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart12()
        Dim FormattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule19 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule20 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule21 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule22 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule23 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule24 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule25 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule26 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule27 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule28 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule29 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule30 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule31 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule32 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule33 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule34 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule35 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule36 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule37 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule38 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule39 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule40 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule41 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule42 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule43 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule44 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox581
        '
        Me.TextBox581.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox581.KeepTogether = False
        Me.TextBox581.Name = "TextBox581"
        Me.TextBox581.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox581.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox581.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox581.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox581.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox581.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox581.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox581.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox581.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox581.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox581.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox581.Value = "= GetValue(Fields.Disciplina1_2_Professor)"
        '
        'TextBox582
        '
        Me.TextBox582.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox582.KeepTogether = False
        Me.TextBox582.Name = "TextBox582"
        Me.TextBox582.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox582.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox582.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox582.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox582.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox582.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox582.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox582.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox582.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox582.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox582.Value = "= GetValue(Fields.Disciplina1_3_Criterio)"
        '
        'TextBox583
        '
        FormattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule11.Style.BackgroundColor = System.Drawing.Color.Empty
        FormattingRule11.Style.Color = System.Drawing.Color.Navy
        FormattingRule12.Filters.Add(New Telerik.Reporting.Filter("Disciplina1_3_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule12.Style.BackgroundColor = System.Drawing.Color.Salmon
        FormattingRule13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule13.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox583.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule12, FormattingRule13})
        Me.TextBox583.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox583.KeepTogether = False
        Me.TextBox583.Name = "TextBox583"
        Me.TextBox583.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox583.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox583.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox583.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox583.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox583.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox583.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox583.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox583.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox583.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox583.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox583.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox583.Value = "= GetValue(Fields.Disciplina1_3_Professor)"
        '
        'TextBox584
        '
        Me.TextBox584.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox584.KeepTogether = False
        Me.TextBox584.Name = "TextBox584"
        Me.TextBox584.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox584.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox584.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox584.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox584.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox584.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox584.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox584.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox584.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox584.Value = "= GetValue(Fields.Disciplina1_4_Criterio)"
        '
        'TextBox585
        '
        FormattingRule14.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule14.Style.BackgroundColor = System.Drawing.Color.Empty
        FormattingRule14.Style.Color = System.Drawing.Color.Navy
        FormattingRule15.Filters.Add(New Telerik.Reporting.Filter("Disciplina1_4_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule15.Style.BackgroundColor = System.Drawing.Color.Salmon
        FormattingRule16.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule16.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox585.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule14, FormattingRule15, FormattingRule16})
        Me.TextBox585.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox585.KeepTogether = False
        Me.TextBox585.Name = "TextBox585"
        Me.TextBox585.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox585.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox585.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox585.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox585.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox585.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox585.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox585.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox585.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox585.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox585.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox585.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox585.Value = "= GetValue(Fields.Disciplina1_4_Professor)"
        '
        'TextBox586
        '
        Me.TextBox586.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox586.KeepTogether = False
        Me.TextBox586.Name = "TextBox586"
        Me.TextBox586.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox586.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox586.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox586.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox586.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox586.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox586.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox586.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox586.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox586.Value = "= GetValue(Fields.Disciplina2_1_Criterio)"
        '
        'TextBox587
        '
        FormattingRule17.Filters.Add(New Telerik.Reporting.Filter("Disciplina2_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule17.Style.BackgroundColor = System.Drawing.Color.Salmon
        FormattingRule18.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule18.Style.BackgroundColor = System.Drawing.Color.Empty
        FormattingRule18.Style.Color = System.Drawing.Color.Navy
        FormattingRule19.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule19.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule19.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox587.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule17, FormattingRule18, FormattingRule19})
        Me.TextBox587.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox587.KeepTogether = False
        Me.TextBox587.Name = "TextBox587"
        Me.TextBox587.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox587.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox587.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox587.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox587.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox587.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox587.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox587.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox587.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox587.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox587.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox587.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox587.Value = "= GetValue(Fields.Disciplina2_1_Professor)"
        '
        'TextBox588
        '
        Me.TextBox588.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox588.KeepTogether = False
        Me.TextBox588.Name = "TextBox588"
        Me.TextBox588.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox588.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox588.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox588.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox588.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox588.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox588.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox588.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox588.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox588.Value = "= GetValue(Fields.Disciplina2_2_Criterio)"
        '
        'TextBox589
        '
        FormattingRule20.Filters.Add(New Telerik.Reporting.Filter("Disciplina2_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule20.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox589.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule18, FormattingRule20, FormattingRule19})
        Me.TextBox589.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox589.KeepTogether = False
        Me.TextBox589.Name = "TextBox589"
        Me.TextBox589.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox589.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox589.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox589.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox589.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox589.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox589.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox589.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox589.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox589.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox589.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox589.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox589.Value = "= GetValue(Fields.Disciplina2_2_Professor)"
        '
        'TextBox590
        '
        FormattingRule21.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule21.Style.BackgroundColor = System.Drawing.Color.Empty
        FormattingRule21.Style.Color = System.Drawing.Color.Navy
        FormattingRule22.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule22.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule22.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox590.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule21, FormattingRule22})
        Me.TextBox590.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox590.KeepTogether = False
        Me.TextBox590.Name = "TextBox590"
        Me.TextBox590.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox590.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox590.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox590.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox590.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox590.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox590.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox590.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox590.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox590.Value = "= GetValue(Fields.Disciplina5_1_Criterio)"
        '
        'TextBox591
        '
        FormattingRule23.Filters.Add(New Telerik.Reporting.Filter("Disciplina5_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule23.Style.BackgroundColor = System.Drawing.Color.Salmon
        FormattingRule24.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule24.Style.BackgroundColor = System.Drawing.Color.Empty
        FormattingRule24.Style.Color = System.Drawing.Color.Navy
        FormattingRule25.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule25.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox591.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule23, FormattingRule24, FormattingRule25})
        Me.TextBox591.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox591.KeepTogether = False
        Me.TextBox591.Name = "TextBox591"
        Me.TextBox591.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox591.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox591.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox591.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox591.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox591.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox591.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox591.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox591.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox591.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox591.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox591.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox591.Value = "= GetValue(Fields.Disciplina5_1_Professor)"
        '
        'TextBox592
        '
        FormattingRule26.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule26.Style.BackgroundColor = System.Drawing.Color.Empty
        FormattingRule26.Style.Color = System.Drawing.Color.Navy
        FormattingRule27.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule27.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule27.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox592.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule26, FormattingRule27})
        Me.TextBox592.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox592.KeepTogether = False
        Me.TextBox592.Name = "TextBox592"
        Me.TextBox592.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox592.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox592.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox592.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox592.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox592.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox592.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox592.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox592.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox592.Value = "= GetValue(Fields.Disciplina5_2_Criterio)"
        '
        'TextBox593
        '
        FormattingRule28.Filters.Add(New Telerik.Reporting.Filter("Disciplina5_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule28.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox593.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule28, FormattingRule24, FormattingRule25})
        Me.TextBox593.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox593.KeepTogether = False
        Me.TextBox593.Name = "TextBox593"
        Me.TextBox593.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox593.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox593.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox593.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox593.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox593.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox593.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox593.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox593.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox593.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox593.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox593.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox593.Value = "= GetValue(Fields.Disciplina5_2_Professor)"
        '
        'TextBox594
        '
        FormattingRule29.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule29.Style.BackgroundColor = System.Drawing.Color.Empty
        FormattingRule29.Style.Color = System.Drawing.Color.Navy
        FormattingRule30.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule30.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule30.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox594.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule29, FormattingRule30})
        Me.TextBox594.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox594.KeepTogether = False
        Me.TextBox594.Name = "TextBox594"
        Me.TextBox594.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox594.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox594.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox594.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox594.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox594.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox594.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox594.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox594.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox594.Value = "= GetValue(Fields.Disciplina5_3_Criterio)"
        '
        'TextBox595
        '
        FormattingRule31.Filters.Add(New Telerik.Reporting.Filter("Disciplina5_3_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule31.Style.BackgroundColor = System.Drawing.Color.Salmon
        FormattingRule32.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule32.Style.BackgroundColor = System.Drawing.Color.Empty
        FormattingRule32.Style.Color = System.Drawing.Color.Navy
        FormattingRule33.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule33.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule33.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox595.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule31, FormattingRule32, FormattingRule33})
        Me.TextBox595.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox595.KeepTogether = False
        Me.TextBox595.Name = "TextBox595"
        Me.TextBox595.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox595.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox595.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox595.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox595.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox595.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox595.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox595.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox595.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox595.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox595.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox595.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox595.Value = "= GetValue(Fields.Disciplina5_3_Professor)"
        '
        'TextBox596
        '
        FormattingRule34.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule34.Style.BackgroundColor = System.Drawing.Color.Empty
        FormattingRule34.Style.Color = System.Drawing.Color.Navy
        FormattingRule35.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule35.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule35.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox596.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule34, FormattingRule35})
        Me.TextBox596.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox596.KeepTogether = False
        Me.TextBox596.Name = "TextBox596"
        Me.TextBox596.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox596.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox596.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox596.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox596.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox596.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox596.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox596.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox596.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox596.Value = "= GetValue(Fields.Disciplina5_4_Criterio)"
        '
        'TextBox597
        '
        FormattingRule36.Filters.Add(New Telerik.Reporting.Filter("Disciplina5_4_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule36.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox597.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule36, FormattingRule32, FormattingRule33})
        Me.TextBox597.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox597.KeepTogether = False
        Me.TextBox597.Name = "TextBox597"
        Me.TextBox597.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox597.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox597.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox597.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox597.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox597.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox597.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox597.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox597.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox597.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox597.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox597.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox597.Value = "= GetValue(Fields.Disciplina5_4_Professor)"
        '
        'TextBox598
        '
        FormattingRule37.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule37.Style.BackgroundColor = System.Drawing.Color.Empty
        FormattingRule37.Style.Color = System.Drawing.Color.Navy
        FormattingRule38.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule38.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule38.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox598.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule37, FormattingRule38})
        Me.TextBox598.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox598.KeepTogether = False
        Me.TextBox598.Name = "TextBox598"
        Me.TextBox598.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox598.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox598.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox598.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox598.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox598.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox598.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox598.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox598.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox598.Value = "= GetValue(Fields.Disciplina6_1_Criterio)"
        '
        'TextBox599
        '
        FormattingRule39.Filters.Add(New Telerik.Reporting.Filter("Disciplina6_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule39.Style.BackgroundColor = System.Drawing.Color.Salmon
        FormattingRule40.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule40.Style.BackgroundColor = System.Drawing.Color.Empty
        FormattingRule40.Style.Color = System.Drawing.Color.Navy
        FormattingRule41.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule41.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule41.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox599.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule39, FormattingRule40, FormattingRule41})
        Me.TextBox599.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox599.KeepTogether = False
        Me.TextBox599.Name = "TextBox599"
        Me.TextBox599.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox599.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox599.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox599.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox599.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox599.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox599.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox599.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox599.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox599.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox599.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox599.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox599.Value = "= GetValue(Fields.Disciplina6_1_Professor)"
        '
        'TextBox600
        '
        FormattingRule42.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule42.Style.BackgroundColor = System.Drawing.Color.Empty
        FormattingRule42.Style.Color = System.Drawing.Color.Navy
        FormattingRule43.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule43.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule43.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox600.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule42, FormattingRule43})
        Me.TextBox600.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox600.KeepTogether = False
        Me.TextBox600.Name = "TextBox600"
        Me.TextBox600.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox600.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox600.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox600.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox600.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox600.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox600.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox600.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox600.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox600.Value = "= GetValue(Fields.Disciplina6_2_Criterio)"
        '
        'TextBox601
        '
        FormattingRule44.Filters.Add(New Telerik.Reporting.Filter("Disciplina6_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule44.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox601.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule44, FormattingRule40, FormattingRule41})
        Me.TextBox601.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox601.KeepTogether = False
        Me.TextBox601.Name = "TextBox601"
        Me.TextBox601.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox601.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox601.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox601.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox601.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox601.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox601.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox601.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox601.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox601.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
    End Sub
End Class
End Namespace
