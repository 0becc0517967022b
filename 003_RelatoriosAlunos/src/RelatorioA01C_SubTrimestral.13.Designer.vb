Namespace Relatorios.Alunos
Partial Class RelatorioA01C_SubTrimestral
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart13()
        Dim formattingRule21 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule22 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule23 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        '
        'TextBox601
        '
        Me.TextBox601.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox601.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox601.Value = "= GetValue(Fields.Disciplina6_2_Professor)"
        '
        'formattingRule21
        '
        formattingRule21.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule21.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule21.Style.Color = System.Drawing.Color.Navy
        '
        'formattingRule22
        '
        formattingRule22.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule22.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule22.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox602
        '
        Me.TextBox602.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule21, formattingRule22})
        Me.TextBox602.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox602.KeepTogether = False
        Me.TextBox602.Name = "TextBox602"
        Me.TextBox602.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42!), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142R))
        Me.TextBox602.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox602.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox602.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox602.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox602.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox602.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox602.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox602.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox602.Value = "= GetValue(Fields.Disciplina6_3_Criterio)"
        '
        'formattingRule23
        '
        formattingRule23.Filters.Add(New Telerik.Reporting.Filter("Disciplina6_3_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule23.Style.BackgroundColor = System.Drawing.Color.Salmon
        '
        'formattingRule9
        '
        formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule9.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule9.Style.Color = System.Drawing.Color.Navy
        '
        'formattingRule10
        '
        formattingRule10.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule10.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox603
        '
        Me.TextBox603.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule9, formattingRule10})
        Me.TextBox603.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox603.KeepTogether = False
        Me.TextBox603.Name = "TextBox603"
        Me.TextBox603.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42!), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142R))
        Me.TextBox603.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox603.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox603.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox603.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox603.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox603.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox603.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox603.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox603.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox603.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox603.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox603.Value = "= GetValue(Fields.Disciplina6_3_Professor)"
        '
        'formattingRule11
        '
        formattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule11.Style.BackgroundColor = System.Drawing.Color.Empty
        formattingRule11.Style.Color = System.Drawing.Color.Navy
        '
        'formattingRule12
        '
        formattingRule12.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule12.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox604
        '
        Me.TextBox604.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule11, formattingRule12})
        Me.TextBox604.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox604.KeepTogether = False
        Me.TextBox604.Name = "TextBox604"
        Me.TextBox604.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42!), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142R))
        Me.TextBox604.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox604.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox604.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox604.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox604.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox604.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox604.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox604.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox604.Value = "=  GetValue(Fields.Disciplina6_4_Criterio)"
        '
        'formattingRule13
        '
        formattingRule13.Filters.Add(New Telerik.Reporting.Filter("Disciplina6_4_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule13.Style.BackgroundColor = System.Drawing.Color.Salmon
        '
        'TextBox605
        '
        Me.TextBox605.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule9, formattingRule10})
        Me.TextBox605.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox605.KeepTogether = False
        Me.TextBox605.Name = "TextBox605"
        Me.TextBox605.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42!), Telerik.Reporting.Drawing.Unit.Cm(0.40569433569908142R))
        Me.TextBox605.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox605.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox605.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox605.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox605.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox605.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox605.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox605.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox605.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox605.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox605.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox605.Value = "= GetValue(Fields.Disciplina6_4_Professor)"
        '
        'group3
        '
        group3.GroupFooter = Me.groupFooterSection
        group3.GroupHeader = Me.groupHeaderSection
        group3.Name = "group"
        '
        'RelatorioA01C_SubTrimestral
        '
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group3})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection})
        Me.Name = "RelatorioA01C_SubTrimestral"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule2})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
