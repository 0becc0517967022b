Namespace Relatorios.Alunos.A01C
Partial Class RelatorioA01C
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart9()
        Dim FormattingRule27 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule28 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule29 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule30 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule31 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule32 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule33 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule34 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule35 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule36 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule37 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule38 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule39 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule40 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule41 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule42 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule43 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule44 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule45 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule46 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule47 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule48 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule49 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule50 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule51 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule52 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule53 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule54 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule55 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule56 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule57 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Me.TextBox325.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox325.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox325.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox325.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox325.StyleName = ""
        Me.TextBox325.Value = "=Fields.Disciplina15_1Periodo_Criterio"
        FormattingRule27.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule27.Style.BackgroundColor = System.Drawing.Color.Transparent
        FormattingRule27.Style.Color = System.Drawing.Color.Navy
        FormattingRule28.Filters.Add(New Telerik.Reporting.Filter("= Fields.Disciplina15_1Periodo_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "TRUE"))
        FormattingRule28.Style.BackgroundColor = System.Drawing.Color.Salmon
        FormattingRule29.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule29.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule29.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox326.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule27, FormattingRule28, FormattingRule29})
        Me.TextBox326.KeepTogether = False
        Me.TextBox326.Name = "TextBox326"
        Me.TextBox326.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox326.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox326.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox326.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox326.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox326.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox326.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox326.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox326.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox326.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox326.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox326.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox326.StyleName = ""
        Me.TextBox326.Value = "=Fields.Disciplina15_1Periodo_Professor"
        FormattingRule30.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule30.Style.BackgroundColor = System.Drawing.Color.Transparent
        FormattingRule30.Style.Color = System.Drawing.Color.Navy
        FormattingRule31.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule31.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule31.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox327.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule30, FormattingRule31})
        Me.TextBox327.KeepTogether = False
        Me.TextBox327.Name = "TextBox327"
        Me.TextBox327.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox327.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox327.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox327.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox327.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox327.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox327.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox327.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox327.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox327.StyleName = ""
        Me.TextBox327.Value = "=Fields.Disciplina15_2Periodo_Criterio"
        FormattingRule32.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule32.Style.BackgroundColor = System.Drawing.Color.Transparent
        FormattingRule32.Style.Color = System.Drawing.Color.Navy
        FormattingRule33.Filters.Add(New Telerik.Reporting.Filter("= Fields.Disciplina15_2Periodo_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "TRUE"))
        FormattingRule33.Style.BackgroundColor = System.Drawing.Color.Salmon
        FormattingRule34.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule34.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule34.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox328.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule32, FormattingRule33, FormattingRule34})
        Me.TextBox328.KeepTogether = False
        Me.TextBox328.Name = "TextBox328"
        Me.TextBox328.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox328.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox328.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox328.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox328.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox328.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox328.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox328.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox328.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox328.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox328.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox328.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox328.StyleName = ""
        Me.TextBox328.Value = "=Fields.Disciplina15_2Periodo_Professor"
        FormattingRule35.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule35.Style.BackgroundColor = System.Drawing.Color.Transparent
        FormattingRule35.Style.Color = System.Drawing.Color.Navy
        FormattingRule36.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule36.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule36.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox329.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule35, FormattingRule36})
        Me.TextBox329.KeepTogether = False
        Me.TextBox329.Name = "TextBox329"
        Me.TextBox329.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox329.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox329.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox329.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox329.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox329.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox329.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox329.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox329.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox329.StyleName = ""
        Me.TextBox329.Value = "=Fields.Disciplina15_3Periodo_Criterio"
        FormattingRule37.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule37.Style.BackgroundColor = System.Drawing.Color.Transparent
        FormattingRule37.Style.Color = System.Drawing.Color.Navy
        FormattingRule38.Filters.Add(New Telerik.Reporting.Filter("= Fields.Disciplina15_3Periodo_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "TRUE"))
        FormattingRule38.Style.BackgroundColor = System.Drawing.Color.Salmon
        FormattingRule39.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule39.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule39.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox330.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule37, FormattingRule38, FormattingRule39})
        Me.TextBox330.KeepTogether = False
        Me.TextBox330.Name = "TextBox330"
        Me.TextBox330.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox330.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox330.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox330.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox330.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox330.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox330.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox330.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox330.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox330.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox330.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox330.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox330.StyleName = ""
        Me.TextBox330.Value = "=Fields.Disciplina15_3Periodo_Professor"
        FormattingRule40.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule40.Style.BackgroundColor = System.Drawing.Color.Transparent
        FormattingRule40.Style.Color = System.Drawing.Color.Navy
        FormattingRule41.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule41.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule41.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox331.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule40, FormattingRule41})
        Me.TextBox331.KeepTogether = False
        Me.TextBox331.Name = "TextBox331"
        Me.TextBox331.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox331.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox331.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox331.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox331.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox331.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox331.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox331.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox331.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox331.StyleName = ""
        Me.TextBox331.Value = "=Fields.Disciplina16_1Periodo_Criterio"
        FormattingRule42.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule42.Style.BackgroundColor = System.Drawing.Color.Transparent
        FormattingRule42.Style.Color = System.Drawing.Color.Navy
        FormattingRule43.Filters.Add(New Telerik.Reporting.Filter("= Fields.Disciplina16_1Periodo_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "TRUE"))
        FormattingRule43.Style.BackgroundColor = System.Drawing.Color.Salmon
        FormattingRule44.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule44.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule44.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox332.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule42, FormattingRule43, FormattingRule44})
        Me.TextBox332.KeepTogether = False
        Me.TextBox332.Name = "TextBox332"
        Me.TextBox332.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox332.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox332.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox332.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox332.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox332.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox332.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox332.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox332.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox332.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox332.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox332.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox332.StyleName = ""
        Me.TextBox332.Value = "=Fields.Disciplina16_1Periodo_Professor"
        FormattingRule45.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule45.Style.BackgroundColor = System.Drawing.Color.Transparent
        FormattingRule45.Style.Color = System.Drawing.Color.Navy
        FormattingRule46.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule46.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule46.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox333.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule45, FormattingRule46})
        Me.TextBox333.KeepTogether = False
        Me.TextBox333.Name = "TextBox333"
        Me.TextBox333.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox333.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox333.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox333.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox333.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox333.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox333.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox333.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox333.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox333.StyleName = ""
        Me.TextBox333.Value = "=Fields.Disciplina16_2Periodo_Criterio"
        FormattingRule47.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule47.Style.BackgroundColor = System.Drawing.Color.Transparent
        FormattingRule47.Style.Color = System.Drawing.Color.Navy
        FormattingRule48.Filters.Add(New Telerik.Reporting.Filter("= Fields.Disciplina16_2Periodo_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "TRUE"))
        FormattingRule48.Style.BackgroundColor = System.Drawing.Color.Salmon
        FormattingRule49.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule49.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule49.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox334.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule47, FormattingRule48, FormattingRule49})
        Me.TextBox334.KeepTogether = False
        Me.TextBox334.Name = "TextBox334"
        Me.TextBox334.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox334.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox334.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox334.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox334.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox334.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox334.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox334.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox334.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox334.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox334.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox334.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox334.StyleName = ""
        Me.TextBox334.Value = "=Fields.Disciplina16_2Periodo_Professor"
        FormattingRule50.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule50.Style.BackgroundColor = System.Drawing.Color.Transparent
        FormattingRule50.Style.Color = System.Drawing.Color.Navy
        FormattingRule51.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule51.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule51.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox335.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule50, FormattingRule51})
        Me.TextBox335.KeepTogether = False
        Me.TextBox335.Name = "TextBox335"
        Me.TextBox335.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox335.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox335.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox335.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox335.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox335.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox335.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox335.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox335.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox335.StyleName = ""
        Me.TextBox335.Value = "=Fields.Disciplina16_3Periodo_Criterio"
        FormattingRule52.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule52.Style.BackgroundColor = System.Drawing.Color.Transparent
        FormattingRule52.Style.Color = System.Drawing.Color.Navy
        FormattingRule53.Filters.Add(New Telerik.Reporting.Filter("= Fields.Disciplina16_3Periodo_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "TRUE"))
        FormattingRule53.Style.BackgroundColor = System.Drawing.Color.Salmon
        FormattingRule54.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule54.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule54.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox336.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule52, FormattingRule53, FormattingRule54})
        Me.TextBox336.KeepTogether = False
        Me.TextBox336.Name = "TextBox336"
        Me.TextBox336.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox336.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox336.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox336.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox336.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox336.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox336.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox336.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox336.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox336.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox336.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox336.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox336.StyleName = ""
        Me.TextBox336.Value = "=Fields.Disciplina16_3Periodo_Professor"
        FormattingRule55.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule55.Style.BackgroundColor = System.Drawing.Color.Transparent
        FormattingRule55.Style.Color = System.Drawing.Color.Navy
        FormattingRule56.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule56.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule56.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox337.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule55, FormattingRule56})
        Me.TextBox337.KeepTogether = False
        Me.TextBox337.Name = "TextBox337"
        Me.TextBox337.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.503462791442871R), Telerik.Reporting.Drawing.Unit.Cm(0.40569430589675903R))
        Me.TextBox337.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox337.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox337.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox337.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox337.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox337.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox337.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox337.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox337.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox337.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox337.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox337.StyleName = ""
        Me.TextBox337.TextWrap = True
        Me.TextBox337.Value = "=Fields.NumeroProcesso"
        FormattingRule57.Filters.Add(New Telerik.Reporting.Filter("= Fields.TemMAisde9Disciplinas", Telerik.Reporting.FilterOperator.Equal, "false"))
        FormattingRule57.Style.Visible = False
        Me.TextBox60.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule57})
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.006389710120856762R), Telerik.Reporting.Drawing.Unit.Cm(1.9388552904129028R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.957736015319824R), Telerik.Reporting.Drawing.Unit.Cm(0.29919981956481934R))
        Me.TextBox60.Style.Color = System.Drawing.Color.Navy
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "Legenda: C - Proposta por aplicação dos critérios de avaliação   P - Proposta por professor"
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0999999046325684R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox1})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.4590277373790741R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.993609428405762R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.Style.Color = System.Drawing.Color.White
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "=  Fields.NomeCurso"
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.597769110934678E-08R), Telerik.Reporting.Drawing.Unit.Cm(1.2462117671966553R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.900000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.Color = System.Drawing.Color.Navy
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "{Fields.AnoLetivo} - {Fields.Periodo}.º Periodo / {Fields.Ano} {Fields.Turma}"
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.900199890136719R), Telerik.Reporting.Drawing.Unit.Cm(1.2462117671966553R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.Color = System.Drawing.Color.Black
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.NomeEscola"
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.000300407409668R), Telerik.Reporting.Drawing.Unit.Cm(0.4590277373790741R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.6997013092041R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox1.Style.Color = System.Drawing.Color.White
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Propostas de Avaliação (Critérios e Professor)"
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(25.999998092651367R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2, Me.TextBox12})
        Me.detail.KeepTogether = False
        Me.detail.Name = "detail"
        Me.detail.PageBreak = Telerik.Reporting.PageBreak.After
        Me.detail.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.detail.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.NotasAluno"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.497835397720337R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.519996643066406R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.41999953985214233R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.41999953985214233R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.41999953985214233R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199998676776886R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199998676776886R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200003445148468R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199998676776886R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199998676776886R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199998676776886R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001358985901R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199998676776886R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199998676776886R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199998676776886R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199998676776886R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001358985901R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001358985901R)))
    End Sub
End Class
End Namespace
