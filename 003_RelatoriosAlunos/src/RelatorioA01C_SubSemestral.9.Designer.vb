Namespace Relatorios.Alunos
Partial Public Class RelatorioA01C_SubSemestral
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart11()
        Dim formattingRule202 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule203 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule204 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule205 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule206 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule207 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule208 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule209 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule210 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule211 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule212 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule213 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule214 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule215 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule216 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule217 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule218 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule219 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule220 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule221 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule222 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule223 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule224 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule225 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule226 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule227 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule228 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule229 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule230 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule231 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule232 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule233 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule234 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule235 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule236 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule237 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule238 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule239 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim group11 As New Telerik.Reporting.Group()
        Dim styleRule6 As New Telerik.Reporting.Drawing.StyleRule()
        '
        'TextBox132
        '
        Me.TextBox132.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox132.KeepTogether = False
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.40569436550140381R))
        Me.TextBox132.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox132.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox132.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox132.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox132.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox132.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox132.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox132.StyleName = ""
        Me.TextBox132.Value = "= GetValue(Fields.Disciplina3_2_Professor)"
        '
        'TextBox113
        '
        formattingRule202.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule202.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule202.Style.Color = System.Drawing.Color.Navy
        formattingRule203.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule203.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule203.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox113.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule202, formattingRule203})
        Me.TextBox113.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox113.KeepTogether = False
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142R))
        Me.TextBox113.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox113.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox113.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox113.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox113.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox113.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox113.StyleName = ""
        Me.TextBox113.Value = "= GetValue(Fields.Disciplina9_1_Criterio)"
        '
        'TextBox95
        '
        formattingRule204.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule204.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule204.Style.Color = System.Drawing.Color.Navy
        formattingRule205.Filters.Add(New Telerik.Reporting.Filter("Disciplina9_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule205.Style.BackgroundColor = System.Drawing.Color.Salmon
        formattingRule206.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule206.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule206.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule204, formattingRule205, formattingRule206})
        Me.TextBox95.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox95.KeepTogether = False
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142R))
        Me.TextBox95.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox95.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox95.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox95.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox95.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox95.StyleName = ""
        Me.TextBox95.Value = "= GetValue(Fields.Disciplina9_1_Professor)"
        '
        'TextBox107
        '
        formattingRule207.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule207.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule207.Style.Color = System.Drawing.Color.Navy
        formattingRule208.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule208.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule208.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule207, formattingRule208})
        Me.TextBox107.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox107.KeepTogether = False
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142R))
        Me.TextBox107.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox107.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox107.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox107.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox107.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox107.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox107.StyleName = ""
        Me.TextBox107.Value = "= GetValue(Fields.Disciplina9_2_Criterio)"
        '
        'TextBox114
        '
        formattingRule209.Filters.Add(New Telerik.Reporting.Filter("Disciplina9_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule209.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox114.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule209, formattingRule204, formattingRule206})
        Me.TextBox114.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox114.KeepTogether = False
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142R))
        Me.TextBox114.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox114.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox114.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox114.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox114.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox114.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox114.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox114.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox114.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox114.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox114.StyleName = ""
        Me.TextBox114.Value = "= GetValue(Fields.Disciplina9_2_Professor)"
        '
        'TextBox345
        '
        formattingRule210.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule210.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule210.Style.Color = System.Drawing.Color.Navy
        formattingRule211.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule211.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule211.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox345.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule210, formattingRule211})
        Me.TextBox345.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox345.KeepTogether = False
        Me.TextBox345.Name = "TextBox345"
        Me.TextBox345.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142R))
        Me.TextBox345.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox345.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox345.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox345.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox345.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox345.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox345.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox345.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox345.StyleName = ""
        Me.TextBox345.Value = "= GetValue(Fields.Disciplina10_1_Criterio)"
        '
        'TextBox128
        '
        formattingRule212.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule212.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule212.Style.Color = System.Drawing.Color.Navy
        formattingRule213.Filters.Add(New Telerik.Reporting.Filter("Disciplina10_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule213.Style.BackgroundColor = System.Drawing.Color.Salmon
        formattingRule214.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule214.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule214.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule212, formattingRule213, formattingRule214})
        Me.TextBox128.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox128.KeepTogether = False
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142R))
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox128.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox128.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox128.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.StyleName = ""
        Me.TextBox128.Value = "= GetValue(Fields.Disciplina10_1_Professor)"
        '
        'TextBox344
        '
        formattingRule215.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule215.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule215.Style.Color = System.Drawing.Color.Navy
        formattingRule216.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule216.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule216.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox344.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule215, formattingRule216})
        Me.TextBox344.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox344.KeepTogether = False
        Me.TextBox344.Name = "TextBox344"
        Me.TextBox344.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142R))
        Me.TextBox344.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox344.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox344.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox344.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox344.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox344.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox344.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox344.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox344.StyleName = ""
        Me.TextBox344.Value = "= GetValue(Fields.Disciplina10_2_Criterio)"
        '
        'TextBox354
        '
        formattingRule217.Filters.Add(New Telerik.Reporting.Filter("Disciplina10_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule217.Style.BackgroundColor = System.Drawing.Color.Salmon
        formattingRule218.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule218.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule218.Style.Color = System.Drawing.Color.Navy
        formattingRule219.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule219.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule219.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox354.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule217, formattingRule218, formattingRule219})
        Me.TextBox354.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox354.KeepTogether = False
        Me.TextBox354.Name = "TextBox354"
        Me.TextBox354.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142R))
        Me.TextBox354.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox354.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox354.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox354.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox354.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox354.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox354.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox354.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox354.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox354.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox354.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox354.StyleName = ""
        Me.TextBox354.Value = "= GetValue(Fields.Disciplina10_2_Professor)"
        '
        'TextBox385
        '
        formattingRule220.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule220.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule220.Style.Color = System.Drawing.Color.Navy
        formattingRule221.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule221.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule221.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox385.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule220, formattingRule221})
        Me.TextBox385.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox385.KeepTogether = False
        Me.TextBox385.Name = "TextBox385"
        Me.TextBox385.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142R))
        Me.TextBox385.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox385.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox385.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox385.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox385.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox385.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox385.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox385.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox385.StyleName = ""
        Me.TextBox385.Value = "= GetValue(Fields.Disciplina11_1_Criterio)"
        '
        'TextBox365
        '
        formattingRule222.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule222.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule222.Style.Color = System.Drawing.Color.Navy
        formattingRule223.Filters.Add(New Telerik.Reporting.Filter("Disciplina11_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule223.Style.BackgroundColor = System.Drawing.Color.Salmon
        formattingRule224.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule224.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule224.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox365.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule222, formattingRule223, formattingRule224})
        Me.TextBox365.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox365.KeepTogether = False
        Me.TextBox365.Name = "TextBox365"
        Me.TextBox365.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142R))
        Me.TextBox365.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox365.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox365.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox365.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox365.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox365.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox365.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox365.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox365.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox365.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox365.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox365.StyleName = ""
        Me.TextBox365.Value = "= GetValue(Fields.Disciplina11_1_Professor)"
        '
        'TextBox376
        '
        formattingRule225.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule225.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule225.Style.Color = System.Drawing.Color.Navy
        formattingRule226.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule226.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule226.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox376.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule225, formattingRule226})
        Me.TextBox376.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox376.KeepTogether = False
        Me.TextBox376.Name = "TextBox376"
        Me.TextBox376.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142R))
        Me.TextBox376.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox376.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox376.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox376.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox376.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox376.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox376.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox376.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox376.StyleName = ""
        Me.TextBox376.Value = "= GetValue(Fields.Disciplina11_2_Criterio)"
        '
        'TextBox386
        '
        formattingRule227.Filters.Add(New Telerik.Reporting.Filter("Disciplina11_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule227.Style.BackgroundColor = System.Drawing.Color.Salmon
        formattingRule228.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule228.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule228.Style.Color = System.Drawing.Color.Navy
        formattingRule229.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule229.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule229.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox386.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule227, formattingRule228, formattingRule229})
        Me.TextBox386.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox386.KeepTogether = False
        Me.TextBox386.Name = "TextBox386"
        Me.TextBox386.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142R))
        Me.TextBox386.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox386.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox386.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox386.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox386.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox386.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox386.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox386.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox386.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox386.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox386.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox386.StyleName = ""
        Me.TextBox386.Value = "= GetValue(Fields.Disciplina11_2_Professor)"
        '
        'TextBox412
        '
        formattingRule230.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule230.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule230.Style.Color = System.Drawing.Color.Navy
        formattingRule231.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule231.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule231.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox412.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule230, formattingRule231})
        Me.TextBox412.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox412.KeepTogether = False
        Me.TextBox412.Name = "TextBox412"
        Me.TextBox412.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142R))
        Me.TextBox412.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox412.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox412.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox412.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox412.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox412.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox412.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox412.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox412.StyleName = ""
        Me.TextBox412.Value = "= GetValue(Fields.Disciplina12_1_Criterio)"
        '
        'TextBox404
        '
        formattingRule232.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule232.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule232.Style.Color = System.Drawing.Color.Navy
        formattingRule233.Filters.Add(New Telerik.Reporting.Filter("Disciplina12_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule233.Style.BackgroundColor = System.Drawing.Color.Salmon
        formattingRule234.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule234.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule234.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox404.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule232, formattingRule233, formattingRule234})
        Me.TextBox404.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox404.KeepTogether = False
        Me.TextBox404.Name = "TextBox404"
        Me.TextBox404.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142R))
        Me.TextBox404.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox404.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox404.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox404.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox404.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox404.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox404.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox404.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox404.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox404.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox404.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox404.StyleName = ""
        Me.TextBox404.Value = "= GetValue(Fields.Disciplina12_1_Professor)"
        '
        'TextBox410
        '
        formattingRule235.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule235.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule235.Style.Color = System.Drawing.Color.Navy
        formattingRule236.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule236.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule236.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox410.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule235, formattingRule236})
        Me.TextBox410.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox410.KeepTogether = False
        Me.TextBox410.Name = "TextBox410"
        Me.TextBox410.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142R))
        Me.TextBox410.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox410.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox410.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox410.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox410.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox410.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox410.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox410.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox410.StyleName = ""
        Me.TextBox410.Value = "= GetValue(Fields.Disciplina12_2_Criterio)"
        '
        'TextBox413
        '
        formattingRule237.Filters.Add(New Telerik.Reporting.Filter("Disciplina12_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule237.Style.BackgroundColor = System.Drawing.Color.Salmon
        formattingRule238.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule238.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule238.Style.Color = System.Drawing.Color.Navy
        formattingRule239.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule239.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule239.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox413.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule237, formattingRule238, formattingRule239})
        Me.TextBox413.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox413.KeepTogether = False
        Me.TextBox413.Name = "TextBox413"
        Me.TextBox413.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142R))
        Me.TextBox413.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox413.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox413.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox413.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox413.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox413.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox413.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox413.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox413.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox413.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox413.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox413.StyleName = ""
        Me.TextBox413.Value = "= GetValue(Fields.Disciplina12_2_Professor)"
        '
        'group11
        '
        group11.GroupFooter = Me.groupFooterSection
        group11.GroupHeader = Me.groupHeaderSection
        group11.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group11})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection})
        Me.Name = "RelatorioA01C_SubSemestral"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule6.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule6.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule6})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
