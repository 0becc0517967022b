Namespace Relatorios.Alunos
Partial Public Class RelatorioA01C_SubTrimestral
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart11()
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
        Dim FormattingRule45 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule46 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule47 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule48 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule49 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule50 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule51 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule52 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule53 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule54 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule55 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule56 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule57 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()

        '
        'FormattingRule34
        '
        FormattingRule34.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule34.Style.BackgroundColor = System.Drawing.Color.Empty
        FormattingRule34.Style.Color = System.Drawing.Color.Navy
        '
        'FormattingRule35
        '
        FormattingRule35.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule35.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule35.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox555
        '
        Me.TextBox555.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule34, FormattingRule35})
        Me.TextBox555.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox555.KeepTogether = False
        Me.TextBox555.Name = "TextBox555"
        Me.TextBox555.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5034637451171875R), Telerik.Reporting.Drawing.Unit.Cm(0.40569445490837097R))
        Me.TextBox555.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox555.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox555.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox555.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox555.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox555.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox555.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox555.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox555.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox555.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox555.Value = "= Fields.NumeroProcesso"
        '
        'FormattingRule36
        '
        FormattingRule36.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule36.Style.BackgroundColor = System.Drawing.Color.Empty
        FormattingRule36.Style.Color = System.Drawing.Color.Navy
        '
        'FormattingRule37
        '
        FormattingRule37.Filters.Add(New Telerik.Reporting.Filter("Disciplina4_4_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule37.Style.BackgroundColor = System.Drawing.Color.Salmon
        '
        'FormattingRule38
        '
        FormattingRule38.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule38.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule38.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox556
        '
        Me.TextBox556.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule36, FormattingRule37, FormattingRule38})
        Me.TextBox556.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox556.KeepTogether = False
        Me.TextBox556.Name = "TextBox556"
        Me.TextBox556.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox556.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox556.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox556.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox556.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox556.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox556.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox556.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox556.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox556.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox556.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox556.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox556.Value = "= GetValue(Fields.Disciplina4_4_Professor)"
        '
        'TextBox557
        '
        Me.TextBox557.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox557.KeepTogether = False
        Me.TextBox557.Name = "TextBox557"
        Me.TextBox557.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox557.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox557.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox557.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox557.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox557.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox557.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox557.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox557.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox557.Value = "= GetValue(Fields.Disciplina4_4_Criterio)"
        '
        'FormattingRule39
        '
        FormattingRule39.Filters.Add(New Telerik.Reporting.Filter("Disciplina4_3_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule39.Style.BackgroundColor = System.Drawing.Color.Salmon
        '
        'TextBox558
        '
        Me.TextBox558.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule39, FormattingRule36, FormattingRule38})
        Me.TextBox558.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox558.KeepTogether = False
        Me.TextBox558.Name = "TextBox558"
        Me.TextBox558.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox558.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox558.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox558.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox558.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox558.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox558.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox558.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox558.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox558.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox558.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox558.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox558.Value = "= GetValue(Fields.Disciplina4_3_Professor)"
        '
        'TextBox559
        '
        Me.TextBox559.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox559.KeepTogether = False
        Me.TextBox559.Name = "TextBox559"
        Me.TextBox559.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox559.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox559.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox559.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox559.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox559.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox559.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox559.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox559.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox559.Value = "= GetValue(Fields.Disciplina4_3_Criterio)"
        '
        'FormattingRule40
        '
        FormattingRule40.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule40.Style.BackgroundColor = System.Drawing.Color.Empty
        FormattingRule40.Style.Color = System.Drawing.Color.Navy
        '
        'FormattingRule41
        '
        FormattingRule41.Filters.Add(New Telerik.Reporting.Filter("Disciplina4_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule41.Style.BackgroundColor = System.Drawing.Color.Salmon
        '
        'FormattingRule42
        '
        FormattingRule42.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule42.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule42.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox560
        '
        Me.TextBox560.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule40, FormattingRule41, FormattingRule42})
        Me.TextBox560.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox560.KeepTogether = False
        Me.TextBox560.Name = "TextBox560"
        Me.TextBox560.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox560.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox560.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox560.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox560.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox560.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox560.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox560.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox560.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox560.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox560.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox560.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox560.Value = "= GetValue(Fields.Disciplina4_2_Professor)"
        '
        'TextBox561
        '
        Me.TextBox561.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox561.KeepTogether = False
        Me.TextBox561.Name = "TextBox561"
        Me.TextBox561.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox561.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox561.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox561.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox561.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox561.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox561.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox561.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox561.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox561.Value = "= GetValue(Fields.Disciplina4_2_Criterio)"
        '
        'FormattingRule43
        '
        FormattingRule43.Filters.Add(New Telerik.Reporting.Filter("Disciplina4_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule43.Style.BackgroundColor = System.Drawing.Color.Salmon
        '
        'TextBox562
        '
        Me.TextBox562.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule40, FormattingRule42})
        Me.TextBox562.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox562.KeepTogether = False
        Me.TextBox562.Name = "TextBox562"
        Me.TextBox562.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox562.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox562.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox562.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox562.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox562.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox562.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox562.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox562.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox562.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox562.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox562.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox562.Value = "= GetValue(Fields.Disciplina4_1_Professor)"
        '
        'TextBox563
        '
        Me.TextBox563.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox563.KeepTogether = False
        Me.TextBox563.Name = "TextBox563"
        Me.TextBox563.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox563.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox563.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox563.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox563.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox563.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox563.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox563.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox563.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox563.Value = "= GetValue(Fields.Disciplina4_1_Criterio)"
        '
        'FormattingRule44
        '
        FormattingRule44.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule44.Style.BackgroundColor = System.Drawing.Color.Empty
        FormattingRule44.Style.Color = System.Drawing.Color.Navy
        '
        'FormattingRule45
        '
        FormattingRule45.Filters.Add(New Telerik.Reporting.Filter("Disciplina3_4_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule45.Style.BackgroundColor = System.Drawing.Color.Salmon
        '
        'FormattingRule46
        '
        FormattingRule46.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule46.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule46.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox564
        '
        Me.TextBox564.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox564.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox564.KeepTogether = False
        Me.TextBox564.Name = "TextBox564"
        Me.TextBox564.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox564.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox564.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox564.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox564.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox564.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox564.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox564.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox564.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox564.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox564.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox564.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox564.Value = "= GetValue(Fields.Disciplina3_4_Professor)"
        '
        'TextBox565
        '
        Me.TextBox565.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox565.KeepTogether = False
        Me.TextBox565.Name = "TextBox565"
        Me.TextBox565.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox565.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox565.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox565.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox565.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox565.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox565.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox565.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox565.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox565.Value = "= GetValue(Fields.Disciplina3_4_Criterio)"
        '
        'FormattingRule47
        '
        FormattingRule47.Filters.Add(New Telerik.Reporting.Filter("Disciplina3_3_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule47.Style.BackgroundColor = System.Drawing.Color.Salmon
        '
        'TextBox566
        '
        Me.TextBox566.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule47, FormattingRule44, FormattingRule46})
        Me.TextBox566.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox566.KeepTogether = False
        Me.TextBox566.Name = "TextBox566"
        Me.TextBox566.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox566.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox566.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox566.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox566.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox566.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox566.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox566.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox566.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox566.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox566.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox566.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox566.Value = "= GetValue(Fields.Disciplina3_3_Professor)"
        '
        'TextBox567
        '
        Me.TextBox567.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox567.KeepTogether = False
        Me.TextBox567.Name = "TextBox567"
        Me.TextBox567.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox567.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox567.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox567.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox567.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox567.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox567.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox567.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox567.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox567.Value = "= GetValue(Fields.Disciplina3_3_Criterio)"
        '
        'FormattingRule48
        '
        FormattingRule48.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule48.Style.BackgroundColor = System.Drawing.Color.Empty
        FormattingRule48.Style.Color = System.Drawing.Color.Navy
        '
        'FormattingRule49
        '
        FormattingRule49.Filters.Add(New Telerik.Reporting.Filter("Disciplina3_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule49.Style.BackgroundColor = System.Drawing.Color.Salmon
        '
        'FormattingRule50
        '
        FormattingRule50.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule50.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule50.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox568
        '
        Me.TextBox568.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule48, FormattingRule49, FormattingRule50})
        Me.TextBox568.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox568.KeepTogether = False
        Me.TextBox568.Name = "TextBox568"
        Me.TextBox568.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.40569430589675903R))
        Me.TextBox568.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox568.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox568.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox568.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox568.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox568.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox568.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox568.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox568.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox568.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox568.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox568.Value = "= GetValue(Fields.Disciplina3_2_Professor)"
        '
        'TextBox569
        '
        Me.TextBox569.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox569.KeepTogether = False
        Me.TextBox569.Name = "TextBox569"
        Me.TextBox569.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox569.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox569.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox569.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox569.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox569.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox569.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox569.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox569.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox569.Value = "= GetValue(Fields.Disciplina3_2_Criterio)"
        '
        'FormattingRule51
        '
        FormattingRule51.Filters.Add(New Telerik.Reporting.Filter("Disciplina3_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule51.Style.BackgroundColor = System.Drawing.Color.Salmon
        '
        'TextBox570
        '
        Me.TextBox570.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule51, FormattingRule48, FormattingRule50})
        Me.TextBox570.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox570.KeepTogether = False
        Me.TextBox570.Name = "TextBox570"
        Me.TextBox570.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox570.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox570.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox570.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox570.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox570.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox570.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox570.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox570.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox570.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox570.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox570.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox570.Value = "= GetValue(Fields.Disciplina3_1_Professor)"
        '
        'TextBox571
        '
        Me.TextBox571.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox571.KeepTogether = False
        Me.TextBox571.Name = "TextBox571"
        Me.TextBox571.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox571.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox571.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox571.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox571.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox571.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox571.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox571.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox571.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox571.Value = "= GetValue(Fields.Disciplina3_1_Criterio)"
        '
        'FormattingRule52
        '
        FormattingRule52.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule52.Style.BackgroundColor = System.Drawing.Color.Empty
        FormattingRule52.Style.Color = System.Drawing.Color.Navy
        '
        'FormattingRule53
        '
        FormattingRule53.Filters.Add(New Telerik.Reporting.Filter("Disciplina2_4_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule53.Style.BackgroundColor = System.Drawing.Color.Salmon
        '
        'FormattingRule54
        '
        FormattingRule54.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule54.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule54.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox572
        '
        Me.TextBox572.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule52, FormattingRule53, FormattingRule54})
        Me.TextBox572.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox572.KeepTogether = False
        Me.TextBox572.Name = "TextBox572"
        Me.TextBox572.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox572.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox572.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox572.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox572.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox572.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox572.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox572.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox572.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox572.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox572.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox572.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox572.Value = "= GetValue(Fields.Disciplina2_4_Professor)"
        '
        'TextBox573
        '
        Me.TextBox573.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox573.KeepTogether = False
        Me.TextBox573.Name = "TextBox573"
        Me.TextBox573.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox573.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox573.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox573.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox573.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox573.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox573.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox573.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox573.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox573.Value = "= GetValue(Fields.Disciplina2_4_Criterio)"
        '
        'FormattingRule55
        '
        FormattingRule55.Filters.Add(New Telerik.Reporting.Filter("Disciplina2_3_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule55.Style.BackgroundColor = System.Drawing.Color.Salmon
        '
        'TextBox574
        '
        Me.TextBox574.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule55, FormattingRule52, FormattingRule54})
        Me.TextBox574.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox574.KeepTogether = False
        Me.TextBox574.Name = "TextBox574"
        Me.TextBox574.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox574.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox574.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox574.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox574.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox574.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox574.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox574.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox574.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox574.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox574.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox574.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox574.Value = "= GetValue(Fields.Disciplina2_3_Professor)"
        '
        'TextBox575
        '
        Me.TextBox575.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox575.KeepTogether = False
        Me.TextBox575.Name = "TextBox575"
        Me.TextBox575.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox575.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox575.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox575.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox575.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox575.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox575.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox575.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox575.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox575.Value = "= GetValue(Fields.Disciplina2_3_Criterio)"
        '
        'TextBox576
        '
        Me.TextBox576.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox576.KeepTogether = False
        Me.TextBox576.Name = "TextBox576"
        Me.TextBox576.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.497835636138916R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox576.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox576.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox576.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox576.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox576.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox576.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox576.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox576.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox576.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox576.Value = "=Fields.NumeroMatricula"
        '
        'TextBox577
        '
        Me.TextBox577.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox577.KeepTogether = False
        Me.TextBox577.Name = "TextBox577"
        Me.TextBox577.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.519999980926514R), Telerik.Reporting.Drawing.Unit.Cm(0.40569430589675903R))
        Me.TextBox577.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox577.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox577.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox577.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox577.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox577.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox577.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox577.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox577.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox577.Value = "=Fields.NomeAluno"
        '
        'TextBox578
        '
        Me.TextBox578.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox578.KeepTogether = False
        Me.TextBox578.Name = "TextBox578"
        Me.TextBox578.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox578.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox578.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox578.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox578.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox578.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox578.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox578.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox578.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox578.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox578.Value = "= GetValue(Fields.Disciplina1_1_Criterio)"
        '
        'FormattingRule56
        '
        FormattingRule56.Filters.Add(New Telerik.Reporting.Filter("Disciplina1_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule56.Style.BackgroundColor = System.Drawing.Color.Salmon
        '
        'TextBox579
        '
        Me.TextBox579.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule34, FormattingRule56, FormattingRule35})
        Me.TextBox579.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox579.KeepTogether = False
        Me.TextBox579.Name = "TextBox579"
        Me.TextBox579.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.40569430589675903R))
        Me.TextBox579.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox579.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox579.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox579.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox579.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox579.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox579.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox579.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox579.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox579.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox579.Value = "= GetValue(Fields.Disciplina1_1_Professor)"
        '
        'TextBox580
        '
        Me.TextBox580.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox580.KeepTogether = False
        Me.TextBox580.Name = "TextBox580"
        Me.TextBox580.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox580.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox580.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox580.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox580.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox580.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox580.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox580.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox580.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox580.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox580.Value = "= GetValue(Fields.Disciplina1_2_Criterio)"
        '
        'FormattingRule57
        '
        FormattingRule57.Filters.Add(New Telerik.Reporting.Filter("Disciplina1_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule57.Style.BackgroundColor = System.Drawing.Color.Salmon
        '
        'TextBox581
        '
        Me.TextBox581.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule34, FormattingRule57, FormattingRule35})
    End Sub

End Class
End Namespace
