Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.A01C
Partial Public Class RelatorioA01C
	Inherits Telerik.Reporting.Report
	Private Sub InitializeComponentPart7()
        Dim filter1 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter2 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter3 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter4 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter5 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter6 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter7 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter8 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter9 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter10 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter11 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter12 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter13 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter14 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter15 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter16 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter17 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter18 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter19 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter20 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter21 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter22 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter23 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter24 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter25 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter26 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter27 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter28 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter29 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter30 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter31 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter32 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter33 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter34 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter35 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter36 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter37 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter38 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter39 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter40 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter41 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter42 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter43 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter44 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter45 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter46 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim filter47 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule19 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule20 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule21 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule22 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule23 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule24 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule25 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule26 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule27 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule28 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule29 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule30 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule31 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule32 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule33 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule34 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule35 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule36 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule37 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule38 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule39 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule40 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule41 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule42 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule43 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule44 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule45 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule46 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule47 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox18
        '
        filter1.Expression = "= RowNumber()%2"
        filter1.Operator = Telerik.Reporting.FilterOperator.Equal
        filter1.Value = "0"
        formattingRule1.Filters.Add(filter1)
        formattingRule1.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule1.Style.Color = System.Drawing.Color.Navy
        filter2.Expression = "= RowNumber()"
        filter2.Operator = Telerik.Reporting.FilterOperator.Equal
        filter2.Value = "1"
        formattingRule2.Filters.Add(filter2)
        formattingRule2.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule2})
        Me.TextBox18.KeepTogether = False
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox18.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "=Fields.Disciplina9_1Periodo_Criterio"
        '
        'TextBox19
        '
        filter3.Expression = "= RowNumber()%2"
        filter3.Operator = Telerik.Reporting.FilterOperator.Equal
        filter3.Value = "0"
        formattingRule3.Filters.Add(filter3)
        formattingRule3.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule3.Style.Color = System.Drawing.Color.Navy
        filter4.Expression = "Disciplina9_1Periodo_NotaDiferente"
        filter4.Operator = Telerik.Reporting.FilterOperator.Equal
        filter4.Value = "TRUE"
        formattingRule4.Filters.Add(filter4)
        formattingRule4.Style.BackgroundColor = System.Drawing.Color.Salmon
        filter5.Expression = "= RowNumber()"
        filter5.Operator = Telerik.Reporting.FilterOperator.Equal
        filter5.Value = "1"
        formattingRule5.Filters.Add(filter5)
        formattingRule5.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3, formattingRule4, formattingRule5})
        Me.TextBox19.KeepTogether = False
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.40569430589675903R))
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox19.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox19.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.StyleName = ""
        Me.TextBox19.Value = "=Fields.Disciplina9_1Periodo_Professor"
        '
        'TextBox20
        '
        filter6.Expression = "= RowNumber()%2"
        filter6.Operator = Telerik.Reporting.FilterOperator.Equal
        filter6.Value = "0"
        formattingRule6.Filters.Add(filter6)
        formattingRule6.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule6.Style.Color = System.Drawing.Color.Navy
        filter7.Expression = "= RowNumber()"
        filter7.Operator = Telerik.Reporting.FilterOperator.Equal
        filter7.Value = "1"
        formattingRule7.Filters.Add(filter7)
        formattingRule7.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6, formattingRule7})
        Me.TextBox20.KeepTogether = False
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox20.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox20.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.StyleName = ""
        Me.TextBox20.Value = "=Fields.Disciplina9_2Periodo_Criterio"
        '
        'TextBox21
        '
        filter8.Expression = "= RowNumber()%2"
        filter8.Operator = Telerik.Reporting.FilterOperator.Equal
        filter8.Value = "0"
        formattingRule8.Filters.Add(filter8)
        formattingRule8.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule8.Style.Color = System.Drawing.Color.Navy
        filter9.Expression = "Disciplina9_2Periodo_NotaDiferente"
        filter9.Operator = Telerik.Reporting.FilterOperator.Equal
        filter9.Value = "TRUE"
        formattingRule9.Filters.Add(filter9)
        formattingRule9.Style.BackgroundColor = System.Drawing.Color.Salmon
        filter10.Expression = "= RowNumber()"
        filter10.Operator = Telerik.Reporting.FilterOperator.Equal
        filter10.Value = "1"
        formattingRule10.Filters.Add(filter10)
        formattingRule10.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule9, formattingRule10})
        Me.TextBox21.KeepTogether = False
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox21.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox21.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox21.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.StyleName = ""
        Me.TextBox21.Value = "=Fields.Disciplina9_2Periodo_Professor"
        '
        'TextBox22
        '
        filter11.Expression = "= RowNumber()%2"
        filter11.Operator = Telerik.Reporting.FilterOperator.Equal
        filter11.Value = "0"
        formattingRule11.Filters.Add(filter11)
        formattingRule11.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule11.Style.Color = System.Drawing.Color.Navy
        filter12.Expression = "= RowNumber()"
        filter12.Operator = Telerik.Reporting.FilterOperator.Equal
        filter12.Value = "1"
        formattingRule12.Filters.Add(filter12)
        formattingRule12.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule11, formattingRule12})
        Me.TextBox22.KeepTogether = False
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox22.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox22.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.StyleName = ""
        Me.TextBox22.Value = "=Fields.Disciplina9_3Periodo_Criterio"
        '
        'TextBox23
        '
        filter13.Expression = "= RowNumber()%2"
        filter13.Operator = Telerik.Reporting.FilterOperator.Equal
        filter13.Value = "0"
        formattingRule13.Filters.Add(filter13)
        formattingRule13.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule13.Style.Color = System.Drawing.Color.Navy
        filter14.Expression = "Disciplina9_3Periodo_NotaDiferente"
        filter14.Operator = Telerik.Reporting.FilterOperator.Equal
        filter14.Value = "TRUE"
        formattingRule14.Filters.Add(filter14)
        formattingRule14.Style.BackgroundColor = System.Drawing.Color.Salmon
        filter15.Expression = "= RowNumber()"
        filter15.Operator = Telerik.Reporting.FilterOperator.Equal
        filter15.Value = "1"
        formattingRule15.Filters.Add(filter15)
        formattingRule15.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14, formattingRule15})
        Me.TextBox23.KeepTogether = False
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox23.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox23.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox23.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.StyleName = ""
        Me.TextBox23.Value = "=Fields.Disciplina9_3Periodo_Professor"
        '
        'TextBox295
        '
        filter16.Expression = "= RowNumber()%2"
        filter16.Operator = Telerik.Reporting.FilterOperator.Equal
        filter16.Value = "0"
        formattingRule16.Filters.Add(filter16)
        formattingRule16.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule16.Style.Color = System.Drawing.Color.Navy
        filter17.Expression = "= RowNumber()"
        filter17.Operator = Telerik.Reporting.FilterOperator.Equal
        filter17.Value = "1"
        formattingRule17.Filters.Add(filter17)
        formattingRule17.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox295.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule16, formattingRule17})
        Me.TextBox295.KeepTogether = False
        Me.TextBox295.Name = "TextBox295"
        Me.TextBox295.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox295.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox295.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox295.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox295.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox295.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox295.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox295.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox295.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox295.StyleName = ""
        Me.TextBox295.Value = "=Fields.Disciplina10_1Periodo_Criterio"
        '
        'TextBox296
        '
        filter18.Expression = "= RowNumber()%2"
        filter18.Operator = Telerik.Reporting.FilterOperator.Equal
        filter18.Value = "0"
        formattingRule18.Filters.Add(filter18)
        formattingRule18.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule18.Style.Color = System.Drawing.Color.Navy
        filter19.Expression = "Disciplina10_1Periodo_NotaDiferente"
        filter19.Operator = Telerik.Reporting.FilterOperator.Equal
        filter19.Value = "TRUE"
        formattingRule19.Filters.Add(filter19)
        formattingRule19.Style.BackgroundColor = System.Drawing.Color.Salmon
        filter20.Expression = "= RowNumber()"
        filter20.Operator = Telerik.Reporting.FilterOperator.Equal
        filter20.Value = "1"
        formattingRule20.Filters.Add(filter20)
        formattingRule20.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule20.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox296.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule18, formattingRule19, formattingRule20})
        Me.TextBox296.KeepTogether = False
        Me.TextBox296.Name = "TextBox296"
        Me.TextBox296.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox296.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox296.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox296.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox296.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox296.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox296.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox296.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox296.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox296.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox296.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox296.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox296.StyleName = ""
        Me.TextBox296.Value = "=Fields.Disciplina10_1Periodo_Professor"
        '
        'TextBox297
        '
        filter21.Expression = "= RowNumber()%2"
        filter21.Operator = Telerik.Reporting.FilterOperator.Equal
        filter21.Value = "0"
        formattingRule21.Filters.Add(filter21)
        formattingRule21.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule21.Style.Color = System.Drawing.Color.Navy
        filter22.Expression = "= RowNumber()"
        filter22.Operator = Telerik.Reporting.FilterOperator.Equal
        filter22.Value = "1"
        formattingRule22.Filters.Add(filter22)
        formattingRule22.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule22.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox297.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule21, formattingRule22})
        Me.TextBox297.KeepTogether = False
        Me.TextBox297.Name = "TextBox297"
        Me.TextBox297.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox297.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox297.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox297.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox297.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox297.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox297.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox297.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox297.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox297.StyleName = ""
        Me.TextBox297.Value = "=Fields.Disciplina10_2Periodo_Criterio"
        '
        'TextBox298
        '
        filter23.Expression = "= RowNumber()%2"
        filter23.Operator = Telerik.Reporting.FilterOperator.Equal
        filter23.Value = "0"
        formattingRule23.Filters.Add(filter23)
        formattingRule23.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule23.Style.Color = System.Drawing.Color.Navy
        filter24.Expression = "Disciplina10_2Periodo_NotaDiferente"
        filter24.Operator = Telerik.Reporting.FilterOperator.Equal
        filter24.Value = "TRUE"
        formattingRule24.Filters.Add(filter24)
        formattingRule24.Style.BackgroundColor = System.Drawing.Color.Salmon
        filter25.Expression = "= RowNumber()"
        filter25.Operator = Telerik.Reporting.FilterOperator.Equal
        filter25.Value = "1"
        formattingRule25.Filters.Add(filter25)
        formattingRule25.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox298.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule24, formattingRule25})
        Me.TextBox298.KeepTogether = False
        Me.TextBox298.Name = "TextBox298"
        Me.TextBox298.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox298.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox298.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox298.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox298.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox298.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox298.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox298.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox298.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox298.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox298.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox298.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox298.StyleName = ""
        Me.TextBox298.Value = "=Fields.Disciplina10_2Periodo_Professor"
        '
        'TextBox299
        '
        filter26.Expression = "= RowNumber()%2"
        filter26.Operator = Telerik.Reporting.FilterOperator.Equal
        filter26.Value = "0"
        formattingRule26.Filters.Add(filter26)
        formattingRule26.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule26.Style.Color = System.Drawing.Color.Navy
        filter27.Expression = "= RowNumber()"
        filter27.Operator = Telerik.Reporting.FilterOperator.Equal
        filter27.Value = "1"
        formattingRule27.Filters.Add(filter27)
        formattingRule27.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule27.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox299.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule26, formattingRule27})
        Me.TextBox299.KeepTogether = False
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox299.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox299.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox299.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox299.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox299.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox299.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox299.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox299.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox299.StyleName = ""
        Me.TextBox299.Value = "=Fields.Disciplina10_3Periodo_Criterio"
        '
        'TextBox300
        '
        filter28.Expression = "= RowNumber()%2"
        filter28.Operator = Telerik.Reporting.FilterOperator.Equal
        filter28.Value = "0"
        formattingRule28.Filters.Add(filter28)
        formattingRule28.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule28.Style.Color = System.Drawing.Color.Navy
        filter29.Expression = "Disciplina10_3Periodo_NotaDiferente"
        filter29.Operator = Telerik.Reporting.FilterOperator.Equal
        filter29.Value = "TRUE"
        formattingRule29.Filters.Add(filter29)
        formattingRule29.Style.BackgroundColor = System.Drawing.Color.Salmon
        filter30.Expression = "= RowNumber()"
        filter30.Operator = Telerik.Reporting.FilterOperator.Equal
        filter30.Value = "1"
        formattingRule30.Filters.Add(filter30)
        formattingRule30.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule30.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox300.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule28, formattingRule29, formattingRule30})
        Me.TextBox300.KeepTogether = False
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox300.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox300.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox300.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox300.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox300.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox300.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox300.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox300.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox300.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox300.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox300.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox300.StyleName = ""
        Me.TextBox300.Value = "=Fields.Disciplina10_3Periodo_Professor"
        '
        'TextBox301
        '
        filter31.Expression = "= RowNumber()%2"
        filter31.Operator = Telerik.Reporting.FilterOperator.Equal
        filter31.Value = "0"
        formattingRule31.Filters.Add(filter31)
        formattingRule31.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule31.Style.Color = System.Drawing.Color.Navy
        filter32.Expression = "= RowNumber()"
        filter32.Operator = Telerik.Reporting.FilterOperator.Equal
        filter32.Value = "1"
        formattingRule32.Filters.Add(filter32)
        formattingRule32.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule32.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox301.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule31, formattingRule32})
        Me.TextBox301.KeepTogether = False
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox301.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox301.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox301.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox301.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox301.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox301.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox301.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox301.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox301.StyleName = ""
        Me.TextBox301.Value = "=Fields.Disciplina11_1Periodo_Criterio"
        '
        'TextBox302
        '
        filter33.Expression = "= RowNumber()%2"
        filter33.Operator = Telerik.Reporting.FilterOperator.Equal
        filter33.Value = "0"
        formattingRule33.Filters.Add(filter33)
        formattingRule33.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule33.Style.Color = System.Drawing.Color.Navy
        filter34.Expression = "Disciplina11_1Periodo_NotaDiferente"
        filter34.Operator = Telerik.Reporting.FilterOperator.Equal
        filter34.Value = "TRUE"
        formattingRule34.Filters.Add(filter34)
        formattingRule34.Style.BackgroundColor = System.Drawing.Color.Salmon
        filter35.Expression = "= RowNumber()"
        filter35.Operator = Telerik.Reporting.FilterOperator.Equal
        filter35.Value = "1"
        formattingRule35.Filters.Add(filter35)
        formattingRule35.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule35.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox302.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule33, formattingRule34, formattingRule35})
        Me.TextBox302.KeepTogether = False
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox302.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox302.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox302.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox302.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox302.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox302.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox302.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox302.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox302.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox302.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox302.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox302.StyleName = ""
        Me.TextBox302.Value = "=Fields.Disciplina11_1Periodo_Professor"
        '
        'TextBox303
        '
        filter36.Expression = "= RowNumber()%2"
        filter36.Operator = Telerik.Reporting.FilterOperator.Equal
        filter36.Value = "0"
        formattingRule36.Filters.Add(filter36)
        formattingRule36.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule36.Style.Color = System.Drawing.Color.Navy
        filter37.Expression = "= RowNumber()"
        filter37.Operator = Telerik.Reporting.FilterOperator.Equal
        filter37.Value = "1"
        formattingRule37.Filters.Add(filter37)
        formattingRule37.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule37.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox303.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule36, formattingRule37})
        Me.TextBox303.KeepTogether = False
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox303.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox303.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox303.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox303.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox303.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox303.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox303.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox303.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox303.StyleName = ""
        Me.TextBox303.Value = "=Fields.Disciplina11_2Periodo_Criterio"
        '
        'TextBox304
        '
        filter38.Expression = "= RowNumber()%2"
        filter38.Operator = Telerik.Reporting.FilterOperator.Equal
        filter38.Value = "0"
        formattingRule38.Filters.Add(filter38)
        formattingRule38.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule38.Style.Color = System.Drawing.Color.Navy
        filter39.Expression = "Disciplina11_2Periodo_NotaDiferente"
        filter39.Operator = Telerik.Reporting.FilterOperator.Equal
        filter39.Value = "TRUE"
        formattingRule39.Filters.Add(filter39)
        formattingRule39.Style.BackgroundColor = System.Drawing.Color.Salmon
        filter40.Expression = "= RowNumber()"
        filter40.Operator = Telerik.Reporting.FilterOperator.Equal
        filter40.Value = "1"
        formattingRule40.Filters.Add(filter40)
        formattingRule40.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule40.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox304.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule38, formattingRule39, formattingRule40})
        Me.TextBox304.KeepTogether = False
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox304.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox304.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox304.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox304.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox304.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox304.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox304.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox304.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox304.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox304.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox304.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox304.StyleName = ""
        Me.TextBox304.Value = "=Fields.Disciplina11_2Periodo_Professor"
        '
        'TextBox305
        '
        filter41.Expression = "= RowNumber()%2"
        filter41.Operator = Telerik.Reporting.FilterOperator.Equal
        filter41.Value = "0"
        formattingRule41.Filters.Add(filter41)
        formattingRule41.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule41.Style.Color = System.Drawing.Color.Navy
        filter42.Expression = "= RowNumber()"
        filter42.Operator = Telerik.Reporting.FilterOperator.Equal
        filter42.Value = "1"
        formattingRule42.Filters.Add(filter42)
        formattingRule42.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule42.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox305.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule41, formattingRule42})
        Me.TextBox305.KeepTogether = False
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox305.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox305.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox305.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox305.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox305.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox305.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox305.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox305.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox305.StyleName = ""
        Me.TextBox305.Value = "=Fields.Disciplina11_3Periodo_Criterio"
        '
        'TextBox306
        '
        filter43.Expression = "= RowNumber()%2"
        filter43.Operator = Telerik.Reporting.FilterOperator.Equal
        filter43.Value = "0"
        formattingRule43.Filters.Add(filter43)
        formattingRule43.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule43.Style.Color = System.Drawing.Color.Navy
        filter44.Expression = "Disciplina11_3Periodo_NotaDiferente"
        filter44.Operator = Telerik.Reporting.FilterOperator.Equal
        filter44.Value = "TRUE"
        formattingRule44.Filters.Add(filter44)
        formattingRule44.Style.BackgroundColor = System.Drawing.Color.Salmon
        filter45.Expression = "= RowNumber()"
        filter45.Operator = Telerik.Reporting.FilterOperator.Equal
        filter45.Value = "1"
        formattingRule45.Filters.Add(filter45)
        formattingRule45.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule45.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox306.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule43, formattingRule44, formattingRule45})
        Me.TextBox306.KeepTogether = False
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943655014038R))
        Me.TextBox306.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox306.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox306.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox306.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox306.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox306.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox306.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox306.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox306.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox306.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox306.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox306.StyleName = ""
        Me.TextBox306.Value = "=Fields.Disciplina11_3Periodo_Professor"
        '
        'TextBox307
        '
        filter46.Expression = "= RowNumber()%2"
        filter46.Operator = Telerik.Reporting.FilterOperator.Equal
        filter46.Value = "0"
        formattingRule46.Filters.Add(filter46)
        formattingRule46.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule46.Style.Color = System.Drawing.Color.Navy
        filter47.Expression = "= RowNumber()"
        filter47.Operator = Telerik.Reporting.FilterOperator.Equal
        filter47.Value = "1"
        formattingRule47.Filters.Add(filter47)
        formattingRule47.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule47.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox307.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule46, formattingRule47})

    End Sub
End Class

End Namespace
