Namespace Relatorios.Alunos
Partial Public Class RelatorioA01C_SubSemestral
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart8()
        Dim FormattingRule53 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule54 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule55 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule56 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule57 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule58 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule59 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule60 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule61 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule62 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule63 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule64 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule65 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule66 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule67 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule68 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule69 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule70 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule71 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule72 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule73 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule74 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule75 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule76 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule77 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule78 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule79 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule80 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        'TextBox415
        '
        FormattingRule53.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule53.Style.BackgroundColor = System.Drawing.Color.Empty
        FormattingRule53.Style.Color = System.Drawing.Color.Navy
        FormattingRule54.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule54.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule54.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox415.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule53, FormattingRule54})
        Me.TextBox415.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox415.KeepTogether = False
        Me.TextBox415.Name = "TextBox415"
        Me.TextBox415.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5034637451171875R), Telerik.Reporting.Drawing.Unit.Cm(0.40569445490837097R))
        Me.TextBox415.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox415.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox415.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox415.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox415.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox415.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox415.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox415.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox415.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox415.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox415.StyleName = ""
        Me.TextBox415.Value = "= Fields.NumeroProcesso"
        '
        'TextBox416
        '
        FormattingRule55.Filters.Add(New Telerik.Reporting.Filter("Disciplina20_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule55.Style.BackgroundColor = System.Drawing.Color.Salmon
        FormattingRule56.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule56.Style.BackgroundColor = System.Drawing.Color.Empty
        FormattingRule56.Style.Color = System.Drawing.Color.Navy
        FormattingRule57.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule57.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule57.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox416.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule55, FormattingRule56, FormattingRule57})
        Me.TextBox416.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox416.KeepTogether = False
        Me.TextBox416.Name = "TextBox416"
        Me.TextBox416.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox416.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox416.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox416.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox416.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox416.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox416.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox416.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox416.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox416.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox416.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox416.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox416.StyleName = ""
        Me.TextBox416.Value = "= GetValue(Fields.Disciplina20_2_Professor)"
        '
        'TextBox417
        '
        Me.TextBox417.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox417.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox417.KeepTogether = False
        Me.TextBox417.Name = "TextBox417"
        Me.TextBox417.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox417.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox417.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox417.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox417.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox417.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox417.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox417.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox417.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox417.StyleName = ""
        Me.TextBox417.Value = "= GetValue(Fields.Disciplina20_2_Criterio)"
        '
        'TextBox418
        '
        FormattingRule58.Filters.Add(New Telerik.Reporting.Filter("Disciplina20_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule58.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox418.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule58, FormattingRule56, FormattingRule57})
        Me.TextBox418.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox418.KeepTogether = False
        Me.TextBox418.Name = "TextBox418"
        Me.TextBox418.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox418.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox418.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox418.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox418.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox418.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox418.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox418.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox418.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox418.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox418.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox418.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox418.StyleName = ""
        Me.TextBox418.Value = "= GetValue(Fields.Disciplina20_1_Professor)"
        '
        'TextBox419
        '
        Me.TextBox419.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox419.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox419.KeepTogether = False
        Me.TextBox419.Name = "TextBox419"
        Me.TextBox419.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox419.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox419.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox419.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox419.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox419.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox419.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox419.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox419.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox419.StyleName = ""
        Me.TextBox419.Value = "= GetValue(Fields.Disciplina20_1_Criterio)"
        '
        'TextBox420
        '
        FormattingRule59.Filters.Add(New Telerik.Reporting.Filter("Disciplina19_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule59.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox420.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule59, FormattingRule56, FormattingRule57})
        Me.TextBox420.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox420.KeepTogether = False
        Me.TextBox420.Name = "TextBox420"
        Me.TextBox420.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox420.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox420.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox420.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox420.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox420.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox420.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox420.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox420.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox420.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox420.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox420.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox420.StyleName = ""
        Me.TextBox420.Value = "= GetValue(Fields.Disciplina19_2_Professor)"
        '
        'TextBox421
        '
        Me.TextBox421.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox421.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox421.KeepTogether = False
        Me.TextBox421.Name = "TextBox421"
        Me.TextBox421.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox421.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox421.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox421.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox421.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox421.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox421.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox421.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox421.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox421.StyleName = ""
        Me.TextBox421.Value = "= GetValue(Fields.Disciplina19_2_Criterio)"
        '
        'TextBox422
        '
        FormattingRule60.Filters.Add(New Telerik.Reporting.Filter("Disciplina19_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule60.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox422.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule60, FormattingRule56, FormattingRule57})
        Me.TextBox422.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox422.KeepTogether = False
        Me.TextBox422.Name = "TextBox422"
        Me.TextBox422.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox422.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox422.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox422.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox422.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox422.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox422.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox422.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox422.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox422.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox422.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox422.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox422.StyleName = ""
        Me.TextBox422.Value = "= GetValue(Fields.Disciplina19_1_Professor)"
        '
        'TextBox423
        '
        Me.TextBox423.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox423.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox423.KeepTogether = False
        Me.TextBox423.Name = "TextBox423"
        Me.TextBox423.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox423.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox423.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox423.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox423.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox423.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox423.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox423.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox423.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox423.StyleName = ""
        Me.TextBox423.Value = "= GetValue(Fields.Disciplina19_1_Criterio)"
        '
        'TextBox424
        '
        FormattingRule61.Filters.Add(New Telerik.Reporting.Filter("Disciplina18_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule61.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox424.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule61, FormattingRule56, FormattingRule57})
        Me.TextBox424.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox424.KeepTogether = False
        Me.TextBox424.Name = "TextBox424"
        Me.TextBox424.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox424.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox424.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox424.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox424.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox424.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox424.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox424.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox424.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox424.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox424.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox424.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox424.StyleName = ""
        Me.TextBox424.Value = "= GetValue(Fields.Disciplina18_2_Professor)"
        '
        'TextBox425
        '
        Me.TextBox425.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox425.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox425.KeepTogether = False
        Me.TextBox425.Name = "TextBox425"
        Me.TextBox425.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox425.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox425.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox425.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox425.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox425.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox425.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox425.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox425.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox425.StyleName = ""
        Me.TextBox425.Value = "= GetValue(Fields.Disciplina18_2_Criterio)"
        '
        'TextBox426
        '
        FormattingRule62.Filters.Add(New Telerik.Reporting.Filter("Disciplina18_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule62.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox426.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule62, FormattingRule56, FormattingRule57})
        Me.TextBox426.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox426.KeepTogether = False
        Me.TextBox426.Name = "TextBox426"
        Me.TextBox426.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox426.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox426.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox426.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox426.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox426.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox426.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox426.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox426.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox426.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox426.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox426.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox426.StyleName = ""
        Me.TextBox426.Value = "= GetValue(Fields.Disciplina18_1_Professor)"
        '
        'TextBox427
        '
        Me.TextBox427.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox427.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox427.KeepTogether = False
        Me.TextBox427.Name = "TextBox427"
        Me.TextBox427.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox427.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox427.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox427.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox427.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox427.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox427.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox427.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox427.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox427.StyleName = ""
        Me.TextBox427.Value = "= GetValue(Fields.Disciplina18_1_Criterio)"
        '
        'TextBox428
        '
        FormattingRule63.Filters.Add(New Telerik.Reporting.Filter("Disciplina17_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule63.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox428.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule63, FormattingRule56, FormattingRule57})
        Me.TextBox428.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox428.KeepTogether = False
        Me.TextBox428.Name = "TextBox428"
        Me.TextBox428.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.40569430589675903R))
        Me.TextBox428.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox428.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox428.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox428.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox428.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox428.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox428.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox428.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox428.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox428.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox428.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox428.StyleName = ""
        Me.TextBox428.Value = "= GetValue(Fields.Disciplina17_2_Professor)"
        '
        'TextBox429
        '
        Me.TextBox429.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox429.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox429.KeepTogether = False
        Me.TextBox429.Name = "TextBox429"
        Me.TextBox429.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox429.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox429.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox429.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox429.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox429.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox429.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox429.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox429.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox429.StyleName = ""
        Me.TextBox429.Value = "= GetValue(Fields.Disciplina17_2_Criterio)"
        '
        'TextBox430
        '
        FormattingRule64.Filters.Add(New Telerik.Reporting.Filter("Disciplina17_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule64.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox430.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule64, FormattingRule56, FormattingRule57})
        Me.TextBox430.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox430.KeepTogether = False
        Me.TextBox430.Name = "TextBox430"
        Me.TextBox430.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox430.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox430.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox430.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox430.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox430.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox430.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox430.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox430.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox430.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox430.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox430.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox430.StyleName = ""
        Me.TextBox430.Value = "= GetValue(Fields.Disciplina17_1_Professor)"
        '
        'TextBox431
        '
        Me.TextBox431.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox431.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox431.KeepTogether = False
        Me.TextBox431.Name = "TextBox431"
        Me.TextBox431.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox431.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox431.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox431.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox431.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox431.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox431.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox431.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox431.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox431.StyleName = ""
        Me.TextBox431.Value = "= GetValue(Fields.Disciplina17_1_Criterio)"
        '
        'TextBox432
        '
        FormattingRule65.Filters.Add(New Telerik.Reporting.Filter("Disciplina16_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule65.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox432.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65, FormattingRule56, FormattingRule57})
        Me.TextBox432.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox432.KeepTogether = False
        Me.TextBox432.Name = "TextBox432"
        Me.TextBox432.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox432.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox432.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox432.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox432.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox432.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox432.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox432.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox432.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox432.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox432.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox432.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox432.StyleName = ""
        Me.TextBox432.Value = "= GetValue(Fields.Disciplina16_2_Professor)"
        '
        'TextBox433
        '
        Me.TextBox433.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox433.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox433.KeepTogether = False
        Me.TextBox433.Name = "TextBox433"
        Me.TextBox433.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox433.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox433.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox433.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox433.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox433.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox433.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox433.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox433.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox433.StyleName = ""
        Me.TextBox433.Value = "= GetValue(Fields.Disciplina16_2_Criterio)"
        '
        'TextBox434
        '
        FormattingRule66.Filters.Add(New Telerik.Reporting.Filter("Disciplina16_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule66.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox434.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule66, FormattingRule56, FormattingRule57})
        Me.TextBox434.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox434.KeepTogether = False
        Me.TextBox434.Name = "TextBox434"
        Me.TextBox434.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox434.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox434.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox434.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox434.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox434.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox434.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox434.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox434.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox434.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox434.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox434.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox434.StyleName = ""
        Me.TextBox434.Value = "= GetValue(Fields.Disciplina16_1_Professor)"
        '
        'TextBox435
        '
        Me.TextBox435.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox435.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox435.KeepTogether = False
        Me.TextBox435.Name = "TextBox435"
        Me.TextBox435.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox435.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox435.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox435.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox435.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox435.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox435.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox435.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox435.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox435.StyleName = ""
        Me.TextBox435.Value = "= GetValue(Fields.Disciplina16_1_Criterio)"
        '
        'TextBox436
        '
        Me.TextBox436.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule53, FormattingRule54})
        Me.TextBox436.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox436.KeepTogether = False
        Me.TextBox436.Name = "TextBox436"
        Me.TextBox436.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.497835636138916R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox436.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox436.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox436.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox436.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox436.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox436.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox436.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox436.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox436.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox436.Value = "=Fields.NumeroMatricula"
        '
        'TextBox437
        '
        Me.TextBox437.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule53, FormattingRule54})
        Me.TextBox437.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox437.KeepTogether = False
        Me.TextBox437.Name = "TextBox437"
        Me.TextBox437.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.519999980926514R), Telerik.Reporting.Drawing.Unit.Cm(0.40569430589675903R))
        Me.TextBox437.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox437.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox437.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox437.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox437.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox437.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox437.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox437.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox437.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox437.Value = "=Fields.NomeAluno"
        '
        'TextBox438
        '
        Me.TextBox438.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox438.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox438.KeepTogether = False
        Me.TextBox438.Name = "TextBox438"
        Me.TextBox438.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox438.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox438.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox438.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox438.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox438.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox438.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox438.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox438.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox438.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox438.Value = "= GetValue(Fields.Disciplina13_1_Criterio)"
        '
        'TextBox439
        '
        FormattingRule67.Filters.Add(New Telerik.Reporting.Filter("Disciplina13_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule67.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox439.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule67, FormattingRule56, FormattingRule57})
        Me.TextBox439.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox439.KeepTogether = False
        Me.TextBox439.Name = "TextBox439"
        Me.TextBox439.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.40569430589675903R))
        Me.TextBox439.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox439.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox439.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox439.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox439.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox439.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox439.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox439.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox439.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox439.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox439.StyleName = ""
        Me.TextBox439.Value = "= GetValue(Fields.Disciplina13_1_Professor)"
        '
        'TextBox440
        '
        Me.TextBox440.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox440.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox440.KeepTogether = False
        Me.TextBox440.Name = "TextBox440"
        Me.TextBox440.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox440.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox440.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox440.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox440.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox440.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox440.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox440.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox440.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox440.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox440.StyleName = ""
        Me.TextBox440.Value = "= GetValue(Fields.Disciplina13_2_Criterio)"
        '
        'TextBox441
        '
        FormattingRule68.Filters.Add(New Telerik.Reporting.Filter("Disciplina13_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule68.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox441.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule68, FormattingRule56, FormattingRule57})
        Me.TextBox441.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox441.KeepTogether = False
        Me.TextBox441.Name = "TextBox441"
        Me.TextBox441.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox441.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox441.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox441.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox441.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox441.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox441.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox441.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox441.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox441.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox441.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox441.StyleName = ""
        Me.TextBox441.Value = "= GetValue(Fields.Disciplina13_2_Professor)"
        '
        'TextBox442
        '
        Me.TextBox442.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox442.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox442.KeepTogether = False
        Me.TextBox442.Name = "TextBox442"
        Me.TextBox442.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox442.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox442.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox442.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox442.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox442.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox442.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox442.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox442.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox442.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox442.StyleName = ""
        Me.TextBox442.Value = "= GetValue(Fields.Disciplina14_1_Criterio)"
        '
        'TextBox443
        '
        FormattingRule69.Filters.Add(New Telerik.Reporting.Filter("Disciplina14_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule69.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox443.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule69, FormattingRule56, FormattingRule57})
        Me.TextBox443.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox443.KeepTogether = False
        Me.TextBox443.Name = "TextBox443"
        Me.TextBox443.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox443.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox443.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox443.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox443.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox443.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox443.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox443.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox443.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox443.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox443.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox443.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox443.StyleName = ""
        Me.TextBox443.Value = "= GetValue(Fields.Disciplina14_1_Professor)"
        '
        'TextBox444
        '
        Me.TextBox444.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox444.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox444.KeepTogether = False
        Me.TextBox444.Name = "TextBox444"
        Me.TextBox444.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox444.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox444.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox444.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox444.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox444.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox444.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox444.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox444.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox444.StyleName = ""
        Me.TextBox444.Value = "= GetValue(Fields.Disciplina14_2_Criterio)"
        '
        'TextBox445
        '
        FormattingRule70.Filters.Add(New Telerik.Reporting.Filter("Disciplina14_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule70.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox445.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule70, FormattingRule56, FormattingRule57})
        Me.TextBox445.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox445.KeepTogether = False
        Me.TextBox445.Name = "TextBox445"
        Me.TextBox445.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox445.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox445.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox445.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox445.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox445.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox445.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox445.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox445.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox445.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox445.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox445.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox445.StyleName = ""
        Me.TextBox445.Value = "= GetValue(Fields.Disciplina14_2_Professor)"
        '
        'TextBox446
        '
        Me.TextBox446.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox446.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox446.KeepTogether = False
        Me.TextBox446.Name = "TextBox446"
        Me.TextBox446.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox446.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox446.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox446.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox446.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox446.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox446.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox446.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox446.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox446.StyleName = ""
        Me.TextBox446.Value = "= GetValue(Fields.Disciplina15_1_Criterio)"
        '
        'TextBox447
        '
        FormattingRule71.Filters.Add(New Telerik.Reporting.Filter("Disciplina15_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule71.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox447.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule71, FormattingRule56, FormattingRule57})
        Me.TextBox447.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox447.KeepTogether = False
        Me.TextBox447.Name = "TextBox447"
        Me.TextBox447.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox447.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox447.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox447.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox447.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox447.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox447.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox447.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox447.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox447.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox447.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox447.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox447.StyleName = ""
        Me.TextBox447.Value = "= GetValue(Fields.Disciplina15_1_Professor)"
        '
        'TextBox448
        '
        Me.TextBox448.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox448.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox448.KeepTogether = False
        Me.TextBox448.Name = "TextBox448"
        Me.TextBox448.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox448.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox448.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox448.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox448.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox448.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox448.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox448.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox448.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox448.StyleName = ""
        Me.TextBox448.Value = "= GetValue(Fields.Disciplina15_2_Criterio)"
        '
        'TextBox449
        '
        FormattingRule72.Filters.Add(New Telerik.Reporting.Filter("Disciplina15_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule72.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox449.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule72, FormattingRule56, FormattingRule57})
        Me.TextBox449.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox449.KeepTogether = False
        Me.TextBox449.Name = "TextBox449"
        Me.TextBox449.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox449.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox449.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox449.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox449.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox449.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox449.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox449.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox449.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox449.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox449.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox449.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox449.StyleName = ""
        Me.TextBox449.Value = "= GetValue(Fields.Disciplina15_2_Professor)"
        '
        'TextBox450
        '
        Me.TextBox450.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox450.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox450.KeepTogether = False
        Me.TextBox450.Name = "TextBox450"
        Me.TextBox450.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox450.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox450.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox450.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox450.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox450.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox450.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox450.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox450.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox450.StyleName = ""
        Me.TextBox450.Value = "= GetValue(Fields.Disciplina21_1_Criterio)"
        '
        'TextBox451
        '
        FormattingRule73.Filters.Add(New Telerik.Reporting.Filter("Disciplina21_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule73.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox451.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule73, FormattingRule56, FormattingRule57})
        Me.TextBox451.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox451.KeepTogether = False
        Me.TextBox451.Name = "TextBox451"
        Me.TextBox451.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox451.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox451.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox451.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox451.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox451.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox451.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox451.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox451.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox451.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox451.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox451.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox451.StyleName = ""
        Me.TextBox451.Value = "= GetValue(Fields.Disciplina21_1_Professor)"
        '
        'TextBox452
        '
        Me.TextBox452.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox452.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox452.KeepTogether = False
        Me.TextBox452.Name = "TextBox452"
        Me.TextBox452.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox452.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox452.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox452.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox452.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox452.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox452.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox452.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox452.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox452.StyleName = ""
        Me.TextBox452.Value = "= GetValue(Fields.Disciplina21_2_Criterio)"
        '
        'TextBox453
        '
        FormattingRule74.Filters.Add(New Telerik.Reporting.Filter("Disciplina21_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule74.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox453.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule74, FormattingRule56, FormattingRule57})
        Me.TextBox453.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox453.KeepTogether = False
        Me.TextBox453.Name = "TextBox453"
        Me.TextBox453.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox453.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox453.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox453.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox453.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox453.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox453.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox453.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox453.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox453.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox453.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox453.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox453.StyleName = ""
        Me.TextBox453.Value = "= GetValue(Fields.Disciplina21_2_Professor)"
        '
        'TextBox454
        '
        Me.TextBox454.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox454.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox454.KeepTogether = False
        Me.TextBox454.Name = "TextBox454"
        Me.TextBox454.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox454.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox454.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox454.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox454.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox454.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox454.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox454.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox454.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox454.StyleName = ""
        Me.TextBox454.Value = "= GetValue(Fields.Disciplina22_1_Criterio)"
        '
        'TextBox455
        '
        FormattingRule75.Filters.Add(New Telerik.Reporting.Filter("Disciplina22_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule75.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox455.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule75, FormattingRule56, FormattingRule57})
        Me.TextBox455.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox455.KeepTogether = False
        Me.TextBox455.Name = "TextBox455"
        Me.TextBox455.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox455.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox455.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox455.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox455.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox455.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox455.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox455.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox455.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox455.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox455.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox455.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox455.StyleName = ""
        Me.TextBox455.Value = "= GetValue(Fields.Disciplina22_1_Professor)"
        '
        'TextBox456
        '
        Me.TextBox456.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox456.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox456.KeepTogether = False
        Me.TextBox456.Name = "TextBox456"
        Me.TextBox456.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox456.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox456.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox456.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox456.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox456.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox456.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox456.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox456.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox456.StyleName = ""
        Me.TextBox456.Value = "= GetValue(Fields.Disciplina22_2_Criterio)"
        '
        'TextBox457
        '
        FormattingRule76.Filters.Add(New Telerik.Reporting.Filter("Disciplina22_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule76.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox457.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule76, FormattingRule56, FormattingRule57})
        Me.TextBox457.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox457.KeepTogether = False
        Me.TextBox457.Name = "TextBox457"
        Me.TextBox457.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox457.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox457.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox457.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox457.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox457.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox457.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox457.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox457.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox457.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox457.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox457.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox457.StyleName = ""
        Me.TextBox457.Value = "= GetValue(Fields.Disciplina22_2_Professor)"
        '
        'TextBox458
        '
        Me.TextBox458.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox458.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox458.KeepTogether = False
        Me.TextBox458.Name = "TextBox458"
        Me.TextBox458.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox458.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox458.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox458.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox458.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox458.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox458.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox458.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox458.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox458.StyleName = ""
        Me.TextBox458.Value = "= GetValue(Fields.Disciplina23_1_Criterio)"
        '
        'TextBox459
        '
        FormattingRule77.Filters.Add(New Telerik.Reporting.Filter("Disciplina23_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule77.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox459.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule77, FormattingRule56, FormattingRule57})
        Me.TextBox459.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox459.KeepTogether = False
        Me.TextBox459.Name = "TextBox459"
        Me.TextBox459.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox459.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox459.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox459.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox459.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox459.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox459.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox459.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox459.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox459.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox459.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox459.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox459.StyleName = ""
        Me.TextBox459.Value = "= GetValue(Fields.Disciplina23_1_Professor)"
        '
        'TextBox460
        '
        Me.TextBox460.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox460.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox460.KeepTogether = False
        Me.TextBox460.Name = "TextBox460"
        Me.TextBox460.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox460.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox460.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox460.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox460.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox460.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox460.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox460.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox460.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox460.StyleName = ""
        Me.TextBox460.Value = "= GetValue(Fields.Disciplina23_2_Criterio)"
        '
        'TextBox461
        '
        FormattingRule78.Filters.Add(New Telerik.Reporting.Filter("Disciplina23_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule78.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox461.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule78, FormattingRule56, FormattingRule57})
        Me.TextBox461.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox461.KeepTogether = False
        Me.TextBox461.Name = "TextBox461"
        Me.TextBox461.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox461.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox461.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox461.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox461.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox461.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox461.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox461.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox461.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox461.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox461.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox461.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox461.StyleName = ""
        Me.TextBox461.Value = "= GetValue(Fields.Disciplina23_2_Professor)"
        '
        'TextBox462
        '
        Me.TextBox462.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox462.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox462.KeepTogether = False
        Me.TextBox462.Name = "TextBox462"
        Me.TextBox462.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox462.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox462.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox462.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox462.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox462.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox462.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox462.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox462.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox462.StyleName = ""
        Me.TextBox462.Value = "= GetValue(Fields.Disciplina24_1_Criterio)"
        '
        'TextBox463
        '
        FormattingRule79.Filters.Add(New Telerik.Reporting.Filter("Disciplina24_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule79.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox463.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule79, FormattingRule56, FormattingRule57})
        Me.TextBox463.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox463.KeepTogether = False
        Me.TextBox463.Name = "TextBox463"
        Me.TextBox463.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox463.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox463.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox463.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox463.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox463.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox463.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox463.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox463.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox463.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox463.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox463.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox463.StyleName = ""
        Me.TextBox463.Value = "= GetValue(Fields.Disciplina24_1_Professor)"
        '
        'TextBox464
        '
        Me.TextBox464.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56, FormattingRule57})
        Me.TextBox464.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox464.KeepTogether = False
        Me.TextBox464.Name = "TextBox464"
        Me.TextBox464.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox464.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox464.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox464.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox464.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox464.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox464.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox464.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox464.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox464.StyleName = ""
        Me.TextBox464.Value = "= GetValue(Fields.Disciplina24_2_Criterio)"
        '
        'TextBox465
        '
        FormattingRule80.Filters.Add(New Telerik.Reporting.Filter("Disciplina24_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule80.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox465.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule80, FormattingRule56, FormattingRule57})
    End Sub
End Class
End Namespace
