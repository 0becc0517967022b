Namespace P112
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart4()
        Dim ColorfilteringRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ColorfilteringRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ColorfilteringRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ColorfilteringRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ColorfilteringRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ColorfilteringRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ColorfilteringRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ColorfilteringRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ColorfilteringRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ColorfilteringRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ColorfilteringRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'ColorfilteringRule1
        '
        ColorfilteringRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ColorfilteringRule1.Style.BackgroundColor = System.Drawing.Color.Lavender
        ColorfilteringRule1.Style.BorderColor.Left = System.Drawing.Color.Silver
        ColorfilteringRule1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox211
        '
        Me.TextBox211.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule1})
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3040802478790283R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox211.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox211.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox211.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox211.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox211.Value = "=Fields.Processo"
        '
        'TextBox4
        '
        Me.TextBox4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule1})
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.389999866485596R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "=Fields.Nome"
        '
        'TextBox39
        '
        Me.TextBox39.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule1})
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox39.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox39.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox39.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "=Fields.TLecionados_Disc1"
        '
        'ColorfilteringRule2
        '
        ColorfilteringRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ColorfilteringRule2.Style.BackgroundColor = System.Drawing.Color.Lavender
        ColorfilteringRule2.Style.BorderColor.Left = System.Drawing.Color.Silver
        ColorfilteringRule2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        ColorfilteringRule2.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox119
        '
        Me.TextBox119.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule2})
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox119.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox119.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox119.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox119.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox119.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox119.StyleName = ""
        Me.TextBox119.Value = "=Fields.TFaltas_Disc1"
        '
        'TextBox123
        '
        Me.TextBox123.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule2})
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox123.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox123.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox123.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox123.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox123.StyleName = ""
        Me.TextBox123.Value = "=Fields.TRecuperados_Disc1"
        '
        'TextBox126
        '
        Me.TextBox126.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule2})
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox126.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox126.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox126.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox126.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox126.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox126.StyleName = ""
        Me.TextBox126.Value = "=Fields.PercentagemFaltas_Disc1"
        '
        'TextBox129
        '
        Me.TextBox129.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule1})
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox129.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox129.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox129.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox129.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox129.Value = "=Fields.TLecionados_Disc2"
        '
        'ColorfilteringRule3
        '
        ColorfilteringRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ColorfilteringRule3.Style.BackgroundColor = System.Drawing.Color.Lavender
        ColorfilteringRule3.Style.BorderColor.Left = System.Drawing.Color.Silver
        ColorfilteringRule3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        ColorfilteringRule3.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox132
        '
        Me.TextBox132.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule3})
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox132.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox132.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox132.StyleName = ""
        Me.TextBox132.Value = "=Fields.TFaltas_Disc2"
        '
        'TextBox128
        '
        Me.TextBox128.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule3})
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.StyleName = ""
        Me.TextBox128.Value = "=Fields.TRecuperados_Disc2"
        '
        'TextBox135
        '
        Me.TextBox135.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule3})
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox135.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox135.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox135.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox135.StyleName = ""
        Me.TextBox135.Value = "=Fields.PercentagemFaltas_Disc2"
        '
        'TextBox138
        '
        Me.TextBox138.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule1})
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox138.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox138.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox138.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox138.Value = "=Fields.TLecionados_Disc3"
        '
        'ColorfilteringRule4
        '
        ColorfilteringRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ColorfilteringRule4.Style.BackgroundColor = System.Drawing.Color.Lavender
        ColorfilteringRule4.Style.BorderColor.Left = System.Drawing.Color.Silver
        ColorfilteringRule4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        ColorfilteringRule4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox141
        '
        Me.TextBox141.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule4})
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox141.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox141.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox141.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox141.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox141.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox141.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox141.StyleName = ""
        Me.TextBox141.Value = "=Fields.TFaltas_Disc3"
        '
        'TextBox144
        '
        Me.TextBox144.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule4})
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox144.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox144.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox144.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox144.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox144.StyleName = ""
        Me.TextBox144.Value = "=Fields.TRecuperados_Disc3"
        '
        'TextBox147
        '
        Me.TextBox147.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule4})
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox147.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox147.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox147.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox147.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox147.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox147.StyleName = ""
        Me.TextBox147.Value = "=Fields.PercentagemFaltas_Disc3"
        '
        'TextBox150
        '
        Me.TextBox150.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule1})
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox150.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox150.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox150.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox150.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox150.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox150.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox150.Value = "=Fields.TLecionados_Disc4"
        '
        'ColorfilteringRule5
        '
        ColorfilteringRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ColorfilteringRule5.Style.BackgroundColor = System.Drawing.Color.Lavender
        ColorfilteringRule5.Style.BorderColor.Left = System.Drawing.Color.Silver
        ColorfilteringRule5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        ColorfilteringRule5.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox153
        '
        Me.TextBox153.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule5})
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox153.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox153.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox153.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox153.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox153.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox153.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox153.StyleName = ""
        Me.TextBox153.Value = "=Fields.TFaltas_Disc4"
        '
        'TextBox156
        '
        Me.TextBox156.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule5})
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox156.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox156.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox156.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox156.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox156.StyleName = ""
        Me.TextBox156.Value = "=Fields.TRecuperados_Disc4"
        '
        'TextBox145
        '
        Me.TextBox145.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule5})
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox145.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox145.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox145.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox145.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox145.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox145.StyleName = ""
        Me.TextBox145.Value = "=Fields.PercentagemFaltas_Disc4"
        '
        'TextBox149
        '
        Me.TextBox149.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule1})
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox149.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox149.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox149.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox149.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox149.Value = "=Fields.TLecionados_Disc5"
        '
        'ColorfilteringRule6
        '
        ColorfilteringRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ColorfilteringRule6.Style.BackgroundColor = System.Drawing.Color.Lavender
        ColorfilteringRule6.Style.BorderColor.Left = System.Drawing.Color.Silver
        ColorfilteringRule6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        ColorfilteringRule6.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox159
        '
        Me.TextBox159.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule6})
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox159.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox159.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox159.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox159.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox159.StyleName = ""
        Me.TextBox159.Value = "=Fields.TFaltas_Disc5"
        '
        'TextBox162
        '
        Me.TextBox162.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule6})
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox162.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox162.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox162.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox162.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox162.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox162.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox162.StyleName = ""
        Me.TextBox162.Value = "=Fields.TRecuperados_Disc5"
        '
        'TextBox165
        '
        Me.TextBox165.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule6})
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox165.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox165.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox165.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox165.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox165.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox165.StyleName = ""
        Me.TextBox165.Value = "=Fields.PercentagemFaltas_Disc5"
        '
        'TextBox168
        '
        Me.TextBox168.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule1})
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox168.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox168.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox168.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox168.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox168.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox168.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox168.Value = "=Fields.TLecionados_Disc6"
        '
        'ColorfilteringRule7
        '
        ColorfilteringRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ColorfilteringRule7.Style.BackgroundColor = System.Drawing.Color.Lavender
        ColorfilteringRule7.Style.BorderColor.Left = System.Drawing.Color.Silver
        ColorfilteringRule7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        ColorfilteringRule7.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox171
        '
        Me.TextBox171.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule7})
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox171.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox171.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox171.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox171.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox171.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox171.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox171.StyleName = ""
        Me.TextBox171.Value = "=Fields.TFaltas_Disc6"
        '
        'TextBox174
        '
        Me.TextBox174.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule7})
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox174.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox174.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox174.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox174.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox174.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox174.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox174.StyleName = ""
        Me.TextBox174.Value = "=Fields.TRecuperados_Disc6"
        '
        'TextBox177
        '
        Me.TextBox177.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule7})
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox177.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox177.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox177.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.StyleName = ""
        Me.TextBox177.Value = "=Fields.PercentagemFaltas_Disc6"
        '
        'TextBox180
        '
        Me.TextBox180.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule1})
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox180.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox180.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox180.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox180.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox180.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox180.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox180.Value = "=Fields.TLecionados_Disc7"
        '
        'ColorfilteringRule8
        '
        ColorfilteringRule8.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ColorfilteringRule8.Style.BackgroundColor = System.Drawing.Color.Lavender
        ColorfilteringRule8.Style.BorderColor.Left = System.Drawing.Color.Silver
        ColorfilteringRule8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        ColorfilteringRule8.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox183
        '
        Me.TextBox183.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule8})
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox183.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox183.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox183.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox183.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox183.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox183.StyleName = ""
        Me.TextBox183.Value = "=Fields.TFaltas_Disc7"
        '
        'TextBox154
        '
        Me.TextBox154.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule8})
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox154.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox154.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox154.StyleName = ""
        Me.TextBox154.Value = "=Fields.TRecuperados_Disc7"
        '
        'TextBox166
        '
        Me.TextBox166.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule8})
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox166.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox166.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox166.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox166.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox166.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox166.StyleName = ""
        Me.TextBox166.Value = "=Fields.PercentagemFaltas_Disc7"
        '
        'TextBox178
        '
        Me.TextBox178.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule1})
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox178.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox178.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox178.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox178.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox178.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.Value = "=Fields.TLecionados_Disc8"
        '
        'ColorfilteringRule9
        '
        ColorfilteringRule9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ColorfilteringRule9.Style.BackgroundColor = System.Drawing.Color.Lavender
        ColorfilteringRule9.Style.BorderColor.Left = System.Drawing.Color.Silver
        ColorfilteringRule9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        ColorfilteringRule9.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox186
        '
        Me.TextBox186.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule9})
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox186.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox186.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox186.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox186.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox186.StyleName = ""
        Me.TextBox186.Value = "=Fields.TFaltas_Disc8"
        '
        'TextBox182
        '
        Me.TextBox182.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule9})
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox182.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox182.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox182.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox182.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox182.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox182.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox182.StyleName = ""
        Me.TextBox182.Value = "=Fields.TRecuperados_Disc8"
        '
        'TextBox189
        '
        Me.TextBox189.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule9})
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox189.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox189.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox189.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox189.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox189.StyleName = ""
        Me.TextBox189.Value = "=Fields.PercentagemFaltas_Disc8"
        '
        'TextBox192
        '
        Me.TextBox192.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule1})
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox192.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox192.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox192.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox192.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox192.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox192.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox192.Value = "=Fields.TLecionados_Disc9"
        '
        'ColorfilteringRule10
        '
        ColorfilteringRule10.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ColorfilteringRule10.Style.BackgroundColor = System.Drawing.Color.Lavender
        ColorfilteringRule10.Style.BorderColor.Left = System.Drawing.Color.Silver
        ColorfilteringRule10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        ColorfilteringRule10.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox195
        '
        Me.TextBox195.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule10})
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox195.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox195.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox195.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox195.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox195.StyleName = ""
        Me.TextBox195.Value = "=Fields.TFaltas_Disc9"
        '
        'TextBox198
        '
        Me.TextBox198.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule10})
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox198.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox198.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox198.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox198.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox198.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox198.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox198.StyleName = ""
        Me.TextBox198.Value = "=Fields.TRecuperados_Disc9"
        '
        'TextBox201
        '
        Me.TextBox201.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule10})
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox201.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox201.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox201.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox201.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox201.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox201.StyleName = ""
        Me.TextBox201.Value = "=Fields.PercentagemFaltas_Disc9"
        '
        'TextBox204
        '
        Me.TextBox204.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule1})
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox204.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox204.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox204.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox204.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox204.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox204.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox204.Value = "=Fields.TLecionados_Disc10"
        '
        'ColorfilteringRule11
        '
        ColorfilteringRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ColorfilteringRule11.Style.BackgroundColor = System.Drawing.Color.Lavender
        ColorfilteringRule11.Style.BorderColor.Left = System.Drawing.Color.Silver
        ColorfilteringRule11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        ColorfilteringRule11.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox207
        '
        Me.TextBox207.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule11})
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox207.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox207.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox207.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox207.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox207.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox207.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox207.StyleName = ""
        Me.TextBox207.Value = "=Fields.TFaltas_Disc10"
        '
        'TextBox210
        '
        Me.TextBox210.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule11})
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox210.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox210.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox210.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox210.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox210.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox210.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox210.StyleName = ""
        Me.TextBox210.Value = "=Fields.TRecuperados_Disc10"
        '
        'TextBox212
        '
        Me.TextBox212.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule11})
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox212.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox212.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox212.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox212.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox212.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox212.StyleName = ""
        Me.TextBox212.Value = "=Fields.PercentagemFaltas_Disc10"
        '
        'TextBox213
        '
        Me.TextBox213.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ColorfilteringRule1})

    End Sub
End Class
End Namespace
