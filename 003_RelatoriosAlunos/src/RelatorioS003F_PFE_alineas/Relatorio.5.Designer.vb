Namespace Relatorios.Alunos.RelatorioS003F_PFE_alineas
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart11()

        '
        'TextBox109
        '
        Dim formattingRule409 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule409.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule409.Style.Color = System.Drawing.Color.Navy
        Dim formattingRule410 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule410.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule410.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule410.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule410.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox109.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule409, formattingRule410})
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4725963771343231R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox109.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox109.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox109.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox109.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox109.Style.Color = System.Drawing.Color.Black
        Me.TextBox109.Style.Font.Name = "Arial"
        Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox109.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox109.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox109.Value = "= Fields.AL7"
        '
        'TextBox203
        '
        Dim formattingRule411 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule411.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule411.Style.Color = System.Drawing.Color.Navy
        Dim formattingRule412 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule412.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule412.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule412.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule412.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox203.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule411, formattingRule412})
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.47258782386779785R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox203.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox203.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox203.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox203.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox203.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox203.Style.Color = System.Drawing.Color.Black
        Me.TextBox203.Style.Font.Name = "Arial"
        Me.TextBox203.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox203.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox203.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox203.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox203.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox203.Value = "= Fields.CF8"
        '
        'TextBox198
        '
        Dim formattingRule413 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule413.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule413.Style.Color = System.Drawing.Color.Navy
        Dim formattingRule414 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule414.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule414.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule414.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule414.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox198.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule413, formattingRule414})
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.47257936000823975R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox198.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox198.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox198.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox198.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox198.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox198.Style.Color = System.Drawing.Color.Black
        Me.TextBox198.Style.Font.Name = "Arial"
        Me.TextBox198.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox198.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox198.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox198.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox198.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox198.Value = "= Fields.CIF8"
        '
        'TextBox206
        '
        Dim formattingRule415 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule415.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule415.Style.Color = System.Drawing.Color.Navy
        Dim formattingRule416 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule416.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule416.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule416.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule416.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox206.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule415, formattingRule416})
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.47257083654403687R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox206.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox206.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox206.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox206.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox206.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox206.Style.Color = System.Drawing.Color.Black
        Me.TextBox206.Style.Font.Name = "Arial"
        Me.TextBox206.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox206.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox206.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox206.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox206.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox206.Value = "= Fields.AV8"
        '
        'TextBox209
        '
        Dim formattingRule417 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule417.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule417.Style.Color = System.Drawing.Color.Navy
        Dim formattingRule418 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule418.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule418.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule418.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule418.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox209.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule417, formattingRule418})
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.472562313079834R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox209.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox209.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox209.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox209.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox209.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox209.Style.Color = System.Drawing.Color.Black
        Me.TextBox209.Style.Font.Name = "Arial"
        Me.TextBox209.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox209.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox209.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox209.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox209.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox209.Value = "= Fields.AL8"
        '
        'TextBox217
        '
        Dim formattingRule419 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule419.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule419.Style.Color = System.Drawing.Color.Navy
        Dim formattingRule420 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule420.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule420.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule420.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule420.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox217.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule419, formattingRule420})
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4725537598133087R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox217.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox217.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox217.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox217.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox217.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox217.Style.Color = System.Drawing.Color.Black
        Me.TextBox217.Style.Font.Name = "Arial"
        Me.TextBox217.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox217.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox217.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox217.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox217.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox217.Value = "= Fields.CF9"
        '
        'TextBox212
        '
        Dim formattingRule421 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule421.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule421.Style.Color = System.Drawing.Color.Navy
        Dim formattingRule422 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule422.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule422.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule422.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule422.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox212.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule421, formattingRule422})
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4725452959537506R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox212.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox212.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox212.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox212.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox212.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox212.Style.Color = System.Drawing.Color.Black
        Me.TextBox212.Style.Font.Name = "Arial"
        Me.TextBox212.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox212.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox212.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox212.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox212.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox212.Value = "= Fields.CIF9"
        '
        'TextBox220
        '
        Dim formattingRule423 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule423.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule423.Style.Color = System.Drawing.Color.Navy
        Dim formattingRule424 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule424.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule424.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule424.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule424.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox220.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule423, formattingRule424})
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4725366234779358R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox220.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox220.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox220.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox220.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox220.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox220.Style.Color = System.Drawing.Color.Black
        Me.TextBox220.Style.Font.Name = "Arial"
        Me.TextBox220.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox220.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox220.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox220.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox220.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox220.Value = "= Fields.AV9"
        '
        'TextBox221
        '
        Dim formattingRule425 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule425.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule425.Style.Color = System.Drawing.Color.Navy
        Dim formattingRule426 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule426.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule426.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule426.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule426.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox221.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule425, formattingRule426})
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.47252821922302246R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox221.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox221.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox221.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox221.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox221.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox221.Style.Color = System.Drawing.Color.Black
        Me.TextBox221.Style.Font.Name = "Arial"
        Me.TextBox221.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox221.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox221.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox221.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox221.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox221.Value = "= Fields.AL9"
        '
        'TextBox237
        '
        Dim formattingRule427 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule427.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule427.Style.Color = System.Drawing.Color.Navy
        Dim formattingRule428 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule428.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule428.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule428.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule428.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox237.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule427, formattingRule428})
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4725196063518524R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox237.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox237.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox237.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox237.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox237.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox237.Style.Color = System.Drawing.Color.Black
        Me.TextBox237.Style.Font.Name = "Arial"
        Me.TextBox237.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox237.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox237.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox237.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox237.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox237.Value = "= Fields.CF10"
        '
        'TextBox238
        '
        Dim formattingRule429 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule429.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule429.Style.Color = System.Drawing.Color.Navy
        Dim formattingRule430 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule430.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule430.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule430.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule430.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox238.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule429, formattingRule430})
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4725111424922943R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox238.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox238.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox238.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox238.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox238.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox238.Style.Color = System.Drawing.Color.Black
        Me.TextBox238.Style.Font.Name = "Arial"
        Me.TextBox238.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox238.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox238.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox238.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox238.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox238.Value = "= Fields.CIF10"
        '
        'TextBox232
        '
        Dim formattingRule431 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule431.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule431.Style.Color = System.Drawing.Color.Navy
        Dim formattingRule432 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule432.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule432.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule432.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule432.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox232.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule431, formattingRule432})
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4725000262260437R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox232.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox232.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox232.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox232.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox232.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox232.Style.Color = System.Drawing.Color.Black
        Me.TextBox232.Style.Font.Name = "Arial"
        Me.TextBox232.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox232.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox232.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox232.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox232.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox232.Value = "= Fields.AV10"
        '
        'TextBox226
        '
        Dim formattingRule433 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule433.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule433.Style.Color = System.Drawing.Color.Navy
        Dim formattingRule434 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule434.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule434.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule434.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        formattingRule434.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox226.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule433, formattingRule434})
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4724940061569214R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox226.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox226.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox226.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox226.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox226.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox226.Style.Color = System.Drawing.Color.Black
        Me.TextBox226.Style.Font.Name = "Arial"
        Me.TextBox226.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox226.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox226.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox226.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox226.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox226.Value = "= Fields.AL10"
        '
        'TextBox121
        '
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.2999992072582245R), Telerik.Reporting.Drawing.Unit.Cm(0.49999940395355225R))
        Me.TextBox121.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox121.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox121.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox121.Style.Color = System.Drawing.Color.Black
        Me.TextBox121.Style.Font.Name = "Arial"
        Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox121.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox121.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox121.Value = "= Fields.AV1"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.3999992609024048R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox130, Me.TextBox131, Me.TextBox133, Me.TextBox134, Me.TextBox135, Me.TextBox136, Me.TextBox132})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox130
        '
        Me.TextBox130.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.33624839782715R), Telerik.Reporting.Drawing.Unit.Cm(0.7820824384689331R))
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4637529850006104R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.TextBox130.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox130.Value = "_____/_____/_____"
        '
        'TextBox131
        '
        Me.TextBox131.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(0.17354078590869904R))
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.399821281433105R), Telerik.Reporting.Drawing.Unit.Cm(1.099799633026123R))
        Me.TextBox131.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox131.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.TextBox131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox131.Style.Visible = True
        Me.TextBox131.Value = "= Fields.Legenda"
        '
        'TextBox133
        '
        Me.TextBox133.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.33624839782715R), Telerik.Reporting.Drawing.Unit.Cm(0.19999909400939941R))
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.463754653930664R), Telerik.Reporting.Drawing.Unit.Cm(0.5818830728530884R))
        Me.TextBox133.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox133.Value = "Data Reunião"
        '
        'TextBox134
        '
        Me.TextBox134.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.758956909179688R), Telerik.Reporting.Drawing.Unit.Cm(0.19999909400939941R))
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(1.099799633026123R))
        Me.TextBox134.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox134.Value = "O(a) {Fields.OrgaoGestao}"
        '
        'TextBox135
        '
        Me.TextBox135.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.652499198913574R), Telerik.Reporting.Drawing.Unit.Cm(0.19999909400939941R))
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(1.099799633026123R))
        Me.TextBox135.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox135.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox135.Value = "O(a) {Fields.Secretario}"
        '
        'TextBox136
        '
        Me.TextBox136.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.598958015441895R), Telerik.Reporting.Drawing.Unit.Cm(0.19999909400939941R))
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(1.099799633026123R))
        Me.TextBox136.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox136.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox136.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox136.Value = "O(a) {Fields.DTNome}"
        '
        'TextBox132
        '
        Me.TextBox132.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.03499984741211R), Telerik.Reporting.Drawing.Unit.Cm(0.19999909400939941R))
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6331226825714111R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox132.Style.Color = System.Drawing.Color.Gray
        Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox132.Value = "= Fields.IDRelatorio"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Alunos.S003EX_PF_PFE_PFS_PFES.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.3999996185302734R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox3, Me.TextBox5, Me.txtAnoLetivo, Me.TextBox7, Me.TextBox6})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.700101852416992R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.999698162078857R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox1.Style.Color = System.Drawing.Color.White
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "PAUTA DE FREQUÊNCIA"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(-0.00000010723868371087519R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(21.699901580810547R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox3.Style.Color = System.Drawing.Color.White
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "= Fields.NomeCurso"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.926350116729736R), Telerik.Reporting.Drawing.Unit.Cm(1.261458396911621R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.773448944091797R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.Color = System.Drawing.Color.Black
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.Escola"
        '
        'txtAnoLetivo
        '
        Me.txtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02625001221895218R), Telerik.Reporting.Drawing.Unit.Cm(1.261458396911621R))
        Me.txtAnoLetivo.Name = "txtAnoLetivo"
        Me.txtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.899899959564209R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtAnoLetivo.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.txtAnoLetivo.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAnoLetivo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAnoLetivo.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAnoLetivo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivo.Value = "{Fields.AnoLetivo} - {Fields.Periodo} / {Fields.Ano} - Turma {Fields.Turma} "
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.00395965576172R), Telerik.Reporting.Drawing.Unit.Cm(1.2717444896697998R))
        Me.TextBox7.Name = "TextBox7"

    End Sub
End Class
End Namespace
