Namespace Relatorios.Alunos
Partial Public Class RelatorioA01C_SubTrimestral
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart7()
        Dim formattingRule739 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule740 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule741 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule742 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule743 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule744 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule745 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule746 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule747 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule748 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule749 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule750 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        With Me.TextBox649
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderColor.Right = System.Drawing.Color.Silver
            .Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            .Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            .Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "= Fields.NumeroProcesso"
        End With
        formattingRule739.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule739.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule739.Style.Color = System.Drawing.Color.Navy
        formattingRule740.Filters.Add(New Telerik.Reporting.Filter("Disciplina10_4_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule740.Style.BackgroundColor = System.Drawing.Color.Salmon
        formattingRule741.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule741.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule741.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox663.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule739, formattingRule740, formattingRule741})
        Me.TextBox663.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox663.KeepTogether = False
        Me.TextBox663.Name = "TextBox663"
        Me.TextBox663.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        With Me.TextBox663.Style
            .BorderColor.Default = System.Drawing.Color.Silver
            .BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        End With
        Me.TextBox663.Value = "= GetValue(Fields.Disciplina10_4_Professor)"
        Me.TextBox677.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox677.KeepTogether = False
        Me.TextBox677.Name = "TextBox677"
        Me.TextBox677.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        With Me.TextBox677.Style
            .BorderColor.Default = System.Drawing.Color.Silver
            .BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        End With
        Me.TextBox677.Value = "= GetValue(Fields.Disciplina10_4_Criterio)"
        formattingRule742.Filters.Add(New Telerik.Reporting.Filter("Disciplina10_3_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule742.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox691.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule742, formattingRule739, formattingRule741})
        Me.TextBox691.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox691.KeepTogether = False
        Me.TextBox691.Name = "TextBox691"
        Me.TextBox691.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        With Me.TextBox691.Style
            .BorderColor.Default = System.Drawing.Color.Silver
            .BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        End With
        Me.TextBox691.Value = "= GetValue(Fields.Disciplina10_3_Professor)"
        Me.TextBox693.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox693.KeepTogether = False
        Me.TextBox693.Name = "TextBox693"
        Me.TextBox693.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        With Me.TextBox693.Style
            .BorderColor.Default = System.Drawing.Color.Silver
            .BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        End With
        Me.TextBox693.Value = "= GetValue(Fields.Disciplina10_3_Criterio)"
        formattingRule743.Filters.Add(New Telerik.Reporting.Filter("Disciplina10_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule743.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox694.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule743, formattingRule739, formattingRule741})
        Me.TextBox694.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox694.KeepTogether = False
        Me.TextBox694.Name = "TextBox694"
        Me.TextBox694.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        With Me.TextBox694.Style
            .BorderColor.Default = System.Drawing.Color.Silver
            .BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        End With
        Me.TextBox694.Value = "= GetValue(Fields.Disciplina10_2_Professor)"
        Me.TextBox695.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox695.KeepTogether = False
        Me.TextBox695.Name = "TextBox695"
        Me.TextBox695.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        With Me.TextBox695.Style
            .BorderColor.Default = System.Drawing.Color.Silver
            .BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        End With
        Me.TextBox695.Value = "= GetValue(Fields.Disciplina10_2_Criterio)"
        formattingRule744.Filters.Add(New Telerik.Reporting.Filter("Disciplina10_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule744.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox696.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule744, formattingRule739, formattingRule741})
        Me.TextBox696.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox696.KeepTogether = False
        Me.TextBox696.Name = "TextBox696"
        Me.TextBox696.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        With Me.TextBox696.Style
            .BorderColor.Default = System.Drawing.Color.Silver
            .BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        End With
        Me.TextBox696.Value = "= GetValue(Fields.Disciplina10_1_Professor)"
        Me.TextBox697.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox697.KeepTogether = False
        Me.TextBox697.Name = "TextBox697"
        Me.TextBox697.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        With Me.TextBox697.Style
            .BorderColor.Default = System.Drawing.Color.Silver
            .BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        End With
        Me.TextBox697.Value = "= GetValue(Fields.Disciplina10_1_Criterio)"
        formattingRule745.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule745.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule745.Style.Color = System.Drawing.Color.Navy
        formattingRule746.Filters.Add(New Telerik.Reporting.Filter("Disciplina9_4_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule746.Style.BackgroundColor = System.Drawing.Color.Salmon
        formattingRule747.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule747.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule747.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox698.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule745, formattingRule746, formattingRule747})
        Me.TextBox698.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox698.KeepTogether = False
        Me.TextBox698.Name = "TextBox698"
        Me.TextBox698.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        With Me.TextBox698.Style
            .BorderColor.Default = System.Drawing.Color.Silver
            .BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        End With
        Me.TextBox698.Value = "= GetValue(Fields.Disciplina9_4_Professor)"
        Me.TextBox699.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox699.KeepTogether = False
        Me.TextBox699.Name = "TextBox699"
        Me.TextBox699.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        With Me.TextBox699.Style
            .BorderColor.Default = System.Drawing.Color.Silver
            .BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        End With
        Me.TextBox699.Value = "= GetValue(Fields.Disciplina9_4_Criterio)"
        formattingRule748.Filters.Add(New Telerik.Reporting.Filter("Disciplina9_3_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule748.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox700.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule748, formattingRule745, formattingRule747})
        Me.TextBox700.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox700.KeepTogether = False
        Me.TextBox700.Name = "TextBox700"
        Me.TextBox700.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        With Me.TextBox700.Style
            .BorderColor.Default = System.Drawing.Color.Silver
            .BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        End With
        Me.TextBox700.Value = "= GetValue(Fields.Disciplina9_3_Professor)"
        Me.TextBox701.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox701.KeepTogether = False
        Me.TextBox701.Name = "TextBox701"
        Me.TextBox701.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        With Me.TextBox701.Style
            .BorderColor.Default = System.Drawing.Color.Silver
            .BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        End With
        Me.TextBox701.Value = "= GetValue(Fields.Disciplina9_3_Criterio)"
        formattingRule749.Filters.Add(New Telerik.Reporting.Filter("Disciplina9_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule749.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox702.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule749, formattingRule745, formattingRule747})
        Me.TextBox702.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox702.KeepTogether = False
        Me.TextBox702.Name = "TextBox702"
        Me.TextBox702.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.40569430589675903R))
        With Me.TextBox702.Style
            .BorderColor.Default = System.Drawing.Color.Silver
            .BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        End With
        Me.TextBox702.Value = "= GetValue(Fields.Disciplina9_2_Professor)"
        Me.TextBox703.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox703.KeepTogether = False
        Me.TextBox703.Name = "TextBox703"
        Me.TextBox703.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        With Me.TextBox703.Style
            .BorderColor.Default = System.Drawing.Color.Silver
            .BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        End With
        Me.TextBox703.Value = "= GetValue(Fields.Disciplina9_2_Criterio)"
        formattingRule750.Filters.Add(New Telerik.Reporting.Filter("Disciplina9_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule750.Style.BackgroundColor = System.Drawing.Color.Salmon
        Me.TextBox704.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule750, formattingRule745, formattingRule747})
        Me.TextBox704.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox704.KeepTogether = False
        Me.TextBox704.Name = "TextBox704"
        Me.TextBox704.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        With Me.TextBox704.Style
            .BorderColor.Default = System.Drawing.Color.Silver
            .BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        End With
        Me.TextBox704.Value = "= GetValue(Fields.Disciplina9_1_Professor)"
        Me.TextBox705.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox705.KeepTogether = False
        Me.TextBox705.Name = "TextBox705"
        Me.TextBox705.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        With Me.TextBox705.Style
            .BorderColor.Default = System.Drawing.Color.Silver
            .BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        End With
        Me.TextBox705.Value = "= GetValue(Fields.Disciplina9_1_Criterio)"
    End Sub

End Class
End Namespace
