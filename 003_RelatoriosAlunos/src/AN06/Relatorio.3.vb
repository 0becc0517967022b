Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.AN06
    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report

        Private Sub InitializeComponentPart10()
            Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            FormattingRule1.Style.BackgroundColor = System.Drawing.Color.Lavender
            FormattingRule1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox247.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox247.Name = "TextBox247"
            Me.TextBox247.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.36950510740280151R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox247.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox247.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox247.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox247.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox247.Style.Font.Name = "Times New Roman"
            Me.TextBox247.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox247.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(1.0R, Double))
            Me.TextBox247.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(1.0R, Double))
            Me.TextBox247.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox247.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox247.Value = "=FIelds.Num_Ordem"
            Me.TextBox250.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox250.Name = "TextBox250"
            Me.TextBox250.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox250.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox250.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox250.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox250.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox250.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox250.Style.Font.Name = "Times New Roman"
            Me.TextBox250.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox250.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox250.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox250.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox250.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox250.Value = "=Fields.Disc7_CA10a"
            Me.TextBox258.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox258.Name = "TextBox258"
            Me.TextBox258.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox258.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox258.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox258.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox258.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox258.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox258.Style.Font.Name = "Times New Roman"
            Me.TextBox258.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox258.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox258.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox258.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox258.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox258.Value = "=Fields.Disc8_CA10a"
            Me.TextBox261.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox261.Name = "TextBox261"
            Me.TextBox261.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox261.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox261.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox261.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox261.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox261.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox261.Style.Font.Name = "Times New Roman"
            Me.TextBox261.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox261.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox261.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox261.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox261.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox261.Value = "=Fields.Disc8_CF"
            Me.TextBox266.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox266.Name = "TextBox266"
            Me.TextBox266.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox266.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox266.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox266.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox266.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox266.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox266.Style.Font.Name = "Times New Roman"
            Me.TextBox266.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox266.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox266.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox266.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox266.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox266.Value = "=Fields.Disc9_CA10a"
            Me.TextBox273.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox273.Name = "TextBox273"
            Me.TextBox273.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox273.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox273.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox273.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox273.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox273.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox273.Style.Font.Name = "Times New Roman"
            Me.TextBox273.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox273.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox273.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox273.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox273.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox273.Value = "=Fields.Disc10_Faltas_J"
            Me.TextBox275.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox275.Name = "TextBox275"
            Me.TextBox275.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox275.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox275.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox275.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox275.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox275.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox275.Style.Font.Name = "Times New Roman"
            Me.TextBox275.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox275.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox275.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox275.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox275.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox275.Value = "=Fields.Disc10_CA10a"
            Me.TextBox290.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox290.Name = "TextBox290"
            Me.TextBox290.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3500001F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox290.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox290.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox290.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox290.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox290.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox290.Style.Font.Name = "Times New Roman"
            Me.TextBox290.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox290.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox290.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox290.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox290.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox290.TextWrap = True
            Me.TextBox290.Value = "=Fields.Disc12_CA10a"
            Me.TextBox291.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox291.Name = "TextBox291"
            Me.TextBox291.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3500001F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox291.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox291.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox291.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox291.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox291.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox291.Style.Font.Name = "Times New Roman"
            Me.TextBox291.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox291.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox291.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox291.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox291.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox291.Value = "=Fields.Disc12_Faltas_J"
            Me.TextBox88.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox88.Name = "TextBox88"
            Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox88.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox88.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox88.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox88.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox88.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox88.Style.Font.Name = "Times New Roman"
            Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox88.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox88.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox88.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox88.Value = "=Fields.Disc11_CA10a"
            Me.TextBox143.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox143.Name = "TextBox143"
            Me.TextBox143.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.0969155F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox143.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox143.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox143.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox143.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox143.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox143.Style.Font.Name = "Times New Roman"
            Me.TextBox143.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox143.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(1.0R, Double))
            Me.TextBox143.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(1.0R, Double))
            Me.TextBox143.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox143.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox143.Value = "=Fields.NumProcesso"
            Me.TextBox125.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox125.Name = "TextBox125"
            Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(4.711791F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox125.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox125.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox125.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox125.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox125.Style.Font.Name = "Times New Roman"
            Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox125.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(2.0R, Double))
            Me.TextBox125.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox125.Value = "=Fields.Nome"
            Me.TextBox97.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox97.Name = "TextBox97"
            Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox97.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox97.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox97.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox97.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox97.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox97.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox97.Style.Font.Name = "Times New Roman"
            Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox97.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox97.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox97.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox97.Value = "=Fields.Disc7_Faltas_J"
            Me.TextBox251.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox251.Name = "TextBox251"
            Me.TextBox251.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox251.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox251.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox251.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox251.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox251.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox251.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox251.Style.Font.Name = "Times New Roman"
            Me.TextBox251.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox251.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox251.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox251.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox251.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox251.Value = "=Fields.Disc8_Faltas_J"
            Me.TextBox259.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox259.Name = "TextBox259"
            Me.TextBox259.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox259.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox259.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox259.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox259.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox259.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox259.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox259.Style.Font.Name = "Times New Roman"
            Me.TextBox259.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox259.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox259.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox259.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox259.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox259.Value = "=Fields.Disc9_Faltas_J"
            Me.TextBox267.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox267.Name = "TextBox267"
            Me.TextBox267.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox267.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox267.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox267.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox267.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox267.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox267.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox267.Style.Font.Name = "Times New Roman"
            Me.TextBox267.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox267.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox267.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox267.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox267.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox267.Value = "=Fields.Disc11_Faltas_J"
            Me.TextBox104.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox104.Name = "TextBox104"
            Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox104.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox104.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox104.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox104.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox104.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox104.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox104.Style.Font.Name = "Times New Roman"
            Me.TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox104.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox104.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox104.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox104.Value = "=Fields.Disc7_Faltas_I"
            Me.TextBox252.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox252.Name = "TextBox252"
            Me.TextBox252.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox252.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox252.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox252.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox252.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox252.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox252.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox252.Style.Font.Name = "Times New Roman"
            Me.TextBox252.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox252.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox252.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox252.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox252.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox252.Value = "=Fields.Disc8_Faltas_I"
            Me.TextBox260.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox260.Name = "TextBox260"
            Me.TextBox260.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox260.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox260.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox260.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox260.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox260.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox260.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox260.Style.Font.Name = "Times New Roman"
            Me.TextBox260.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox260.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox260.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox260.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox260.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox260.Value = "=Fields.Disc9_Faltas_I"
            Me.TextBox268.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox268.Name = "TextBox268"
            Me.TextBox268.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox268.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox268.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox268.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox268.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox268.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox268.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox268.Style.Font.Name = "Times New Roman"
            Me.TextBox268.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox268.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox268.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox268.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox268.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox268.Value = "=Fields.Disc10_Faltas_I"
            Me.TextBox276.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox276.Name = "TextBox276"
            Me.TextBox276.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox276.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox276.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox276.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox276.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox276.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox276.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox276.Style.Font.Name = "Times New Roman"
            Me.TextBox276.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox276.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox276.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox276.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox276.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox276.Value = "=Fields.Disc11_Faltas_I"
            Me.TextBox284.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox284.Name = "TextBox284"
            Me.TextBox284.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox284.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox284.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox284.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox284.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox284.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox284.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox284.Style.Font.Name = "Times New Roman"
            Me.TextBox284.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox284.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox284.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox284.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox284.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox284.Value = "=Fields.Disc12_Faltas_I"
            Me.TextBox169.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox169.Name = "TextBox169"
            Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.7496488F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox169.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox169.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox169.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox169.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox169.Style.Font.Name = "Times New Roman"
            Me.TextBox169.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox169.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox169.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox169.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox169.Value = "=Fields.Observacao"
            Me.TextBox175.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox175.Name = "TextBox175"
            Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.9559017F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox175.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox175.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox175.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox175.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox175.Style.Font.Name = "Times New Roman"
            Me.TextBox175.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox175.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox175.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox175.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox175.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox175.Value = "=Fields.Resultado"
            Me.TextBox107.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox107.Name = "TextBox107"
            Me.TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox107.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox107.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox107.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox107.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox107.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox107.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox107.Style.Font.Name = "Times New Roman"
            Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox107.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox107.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox107.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox107.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox107.Value = "=Fields.Disc7_CF"
            Me.TextBox253.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox253.Name = "TextBox253"
            Me.TextBox253.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox253.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox253.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox253.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox253.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox253.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox253.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox253.Style.Font.Name = "Times New Roman"
            Me.TextBox253.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox253.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox253.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox253.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox253.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox253.Value = "=Fields.Disc9_CF"
            Me.TextBox269.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox269.Name = "TextBox269"
            Me.TextBox269.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox269.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox269.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox269.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox269.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox269.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox269.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox269.Style.Font.Name = "Times New Roman"
            Me.TextBox269.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox269.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox269.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox269.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox269.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox269.Value = "=Fields.Disc10_CF"
            Me.TextBox277.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox277.Name = "TextBox277"
            Me.TextBox277.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox277.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox277.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox277.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox277.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox277.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox277.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox277.Style.Font.Name = "Times New Roman"
            Me.TextBox277.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox277.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox277.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox277.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox277.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox277.Value = "=Fields.Disc11_CF"
            Me.TextBox285.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox285.Name = "TextBox285"
            Me.TextBox285.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox285.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox285.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox285.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox285.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox285.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox285.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox285.Style.Font.Name = "Times New Roman"
            Me.TextBox285.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox285.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox285.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox285.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox285.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox285.Value = "=Fields.Disc12_CF"
            Me.TextBox110.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox110.Name = "TextBox110"
            Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox110.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox110.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox110.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox110.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox110.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox110.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox110.Style.Font.Name = "Times New Roman"
            Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox110.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox110.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox110.Value = "=FIelds.Disc7_PG"
            Me.TextBox254.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox254.Name = "TextBox254"
            Me.TextBox254.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox254.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox254.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox254.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox254.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox254.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox254.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox254.Style.Font.Name = "Times New Roman"
            Me.TextBox254.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox254.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox254.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox254.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox254.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox254.Value = "=FIelds.Disc8_PG"
            Me.TextBox262.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox262.Name = "TextBox262"
            Me.TextBox262.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox262.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox262.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox262.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox262.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox262.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox262.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox262.Style.Font.Name = "Times New Roman"
            Me.TextBox262.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox262.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox262.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox262.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox262.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox262.Value = "=FIelds.Disc9_PG"
            Me.TextBox270.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox270.Name = "TextBox270"
            Me.TextBox270.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox270.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox270.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox270.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox270.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox270.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox270.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox270.Style.Font.Name = "Times New Roman"
            Me.TextBox270.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox270.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox270.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox270.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox270.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox270.Value = "=FIelds.Disc10_PG"
            Me.TextBox278.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox278.Name = "TextBox278"
            Me.TextBox278.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox278.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox278.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox278.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox278.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox278.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox278.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox278.Style.Font.Name = "Times New Roman"
            Me.TextBox278.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox278.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox278.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox278.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox278.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox278.Value = "=FIelds.Disc11_PG"
            Me.TextBox286.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox286.Name = "TextBox286"
            Me.TextBox286.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox286.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox286.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox286.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox286.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox286.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox286.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox286.Style.Font.Name = "Times New Roman"
            Me.TextBox286.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox286.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox286.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox286.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox286.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox286.Value = "=FIelds.Disc12_PG"
            Me.TextBox113.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox113.Name = "TextBox113"
            Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox113.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox113.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox113.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox113.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox113.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox113.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox113.Style.Font.Name = "Times New Roman"
            Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox113.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox113.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox113.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox113.Value = "=Fields.Disc7_CA"
            Me.TextBox255.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox255.Name = "TextBox255"
            Me.TextBox255.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox255.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox255.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox255.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox255.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox255.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox255.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox255.Style.Font.Name = "Times New Roman"
            Me.TextBox255.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox255.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox255.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox255.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox255.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox255.Value = "=Fields.Disc8_CA"
            Me.TextBox263.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox263.Name = "TextBox263"
            Me.TextBox263.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox263.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox263.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox263.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox263.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox263.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox263.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox263.Style.Font.Name = "Times New Roman"
            Me.TextBox263.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox263.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox263.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox263.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox263.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox263.Value = "=Fields.Disc9_CA"
            Me.TextBox271.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox271.Name = "TextBox271"
            Me.TextBox271.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox271.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox271.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox271.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox271.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox271.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox271.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox271.Style.Font.Name = "Times New Roman"
            Me.TextBox271.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox271.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox271.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox271.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox271.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox271.Value = "=Fields.Disc10_CA"
            Me.TextBox279.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox279.Name = "TextBox279"
            Me.TextBox279.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox279.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox279.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox279.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox279.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox279.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox279.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox279.Style.Font.Name = "Times New Roman"
            Me.TextBox279.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox279.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox279.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox279.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox279.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox279.Value = "=Fields.Disc11_CA"
            Me.TextBox287.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox287.Name = "TextBox287"
            Me.TextBox287.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox287.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox287.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox287.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox287.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox287.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox287.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox287.Style.Font.Name = "Times New Roman"
            Me.TextBox287.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox287.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox287.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox287.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox287.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox287.Value = "=Fields.Disc12_CA"
            Me.TextBox116.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox116.Name = "TextBox116"
            Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox116.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox116.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox116.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox116.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox116.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox116.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox116.Style.Font.Name = "Times New Roman"
            Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox116.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox116.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox116.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox116.Value = "=Fields.Disc7_EX"
            Me.TextBox256.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox256.Name = "TextBox256"
            Me.TextBox256.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox256.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox256.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox256.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox256.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox256.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox256.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox256.Style.Font.Name = "Times New Roman"
            Me.TextBox256.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox256.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox256.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox256.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox256.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox256.Value = "=Fields.Disc8_EX"
            Me.TextBox264.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox264.Name = "TextBox264"
            Me.TextBox264.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox264.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox264.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox264.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox264.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox264.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox264.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox264.Style.Font.Name = "Times New Roman"
            Me.TextBox264.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox264.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox264.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox264.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox264.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox264.Value = "=Fields.Disc9_EX"
            Me.TextBox272.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox272.Name = "TextBox272"
            Me.TextBox272.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox272.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox272.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox272.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox272.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox272.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox272.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox272.Style.Font.Name = "Times New Roman"
            Me.TextBox272.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox272.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox272.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox272.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox272.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox272.Value = "=Fields.Disc10_EX"
            Me.TextBox280.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox280.Name = "TextBox280"
            Me.TextBox280.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox280.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox280.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox280.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox280.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox280.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox280.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox280.Style.Font.Name = "Times New Roman"
            Me.TextBox280.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox280.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox280.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox280.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox280.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox280.Value = "=Fields.Disc11_EX"
            Me.TextBox288.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox288.Name = "TextBox288"
            Me.TextBox288.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox288.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox288.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox288.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox288.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox288.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox288.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox288.Style.Font.Name = "Times New Roman"
            Me.TextBox288.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox288.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox288.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox288.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox288.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox288.Value = "=Fields.Disc12_EX"
            Me.TextBox119.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox119.Name = "TextBox119"
            Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox119.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox119.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox119.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox119.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox119.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox119.Style.Font.Name = "Times New Roman"
            Me.TextBox119.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox119.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox119.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox119.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox119.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox119.Value = "=Fields.Disc7_CFD"
            Me.TextBox257.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox257.Name = "TextBox257"
            Me.TextBox257.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox257.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox257.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox257.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox257.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox257.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox257.Style.Font.Name = "Times New Roman"
            Me.TextBox257.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox257.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox257.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox257.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox257.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox257.Value = "=Fields.Disc8_CFD"
            Me.TextBox265.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox265.Name = "TextBox265"
            Me.TextBox265.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox265.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox265.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox265.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox265.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox265.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox265.Style.Font.Name = "Times New Roman"
            Me.TextBox265.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox265.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox265.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox265.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox265.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox265.Value = "=Fields.Disc9_CFD"
            Me.TextBox274.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox274.Name = "TextBox274"
            Me.TextBox274.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox274.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox274.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox274.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox274.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox274.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox274.Style.Font.Name = "Times New Roman"
            Me.TextBox274.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox274.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox274.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox274.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox274.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox274.Value = "=Fields.Disc10_CFD"
            Me.TextBox281.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox281.Name = "TextBox281"
            Me.TextBox281.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.3499997F, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999997615814209R, Double)))
            Me.TextBox281.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox281.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox281.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox281.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.75R, Double))
            Me.TextBox281.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
            Me.TextBox281.Style.Font.Name = "Times New Roman"
            Me.TextBox281.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(7.0R, Double))
            Me.TextBox281.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox281.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(0R, Double))
            Me.TextBox281.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox281.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox281.Value = "=Fields.Disc11_CFD"
            Me.TextBox289.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})


        End Sub
    End Class
End Namespace
