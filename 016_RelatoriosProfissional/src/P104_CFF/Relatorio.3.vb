Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace P104_CFF
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart5()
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
        Dim group27 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox142.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox142.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox142.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox142.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox142.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox142.StyleName = ""
        Me.TextBox142.Value = "=FIelds.PS7"
        formattingRule25.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule25.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox143.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule25})
        Me.TextBox143.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.74932098388672R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox143.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox143.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox143.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox143.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox143.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox143.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox143.StyleName = ""
        Me.TextBox143.Value = "=Fields.CT8"
        formattingRule26.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule26.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox144.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule26})
        Me.TextBox144.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.449520111083984R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69389408826828R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox144.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox144.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox144.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox144.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox144.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox144.StyleName = ""
        Me.TextBox144.Value = "=FIelds.PS8"
        formattingRule27.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule27.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox145.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule27})
        Me.TextBox145.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.143821716308594R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox145.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox145.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox145.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox145.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox145.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox145.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox145.StyleName = ""
        Me.TextBox145.Value = "=Fields.CT9"
        formattingRule28.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule28.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox146.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule28})
        Me.TextBox146.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.846330642700195R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox146.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox146.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox146.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox146.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox146.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox146.StyleName = ""
        Me.TextBox146.Value = "=FIelds.PS9"
        formattingRule29.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule29.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox147.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule29})
        Me.TextBox147.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.546527862548828R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox147.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox147.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox147.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox147.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox147.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox147.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox147.StyleName = ""
        Me.TextBox147.Value = "=Fields.CT10"
        formattingRule30.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule30.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox148.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule30})
        Me.TextBox148.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.246726989746094R), Telerik.Reporting.Drawing.Unit.Cm(0.00019916957535315305R))
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6999999284744263R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox148.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox148.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox148.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox148.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox148.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox148.StyleName = ""
        Me.TextBox148.Value = "=FIelds.PS10"
        formattingRule31.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule31.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox149.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule31})
        Me.TextBox149.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.94692611694336R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox149.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox149.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox149.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox149.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox149.StyleName = ""
        Me.TextBox149.Value = "=Fields.CT11"
        formattingRule32.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule32.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox150.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule32})
        Me.TextBox150.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.647123336791992R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox150.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox150.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox150.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox150.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox150.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox150.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox150.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox150.StyleName = ""
        Me.TextBox150.Value = "=FIelds.PS11"
        formattingRule33.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule33.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox151.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule33})
        Me.TextBox151.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.347322463989258R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox151.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox151.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox151.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox151.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox151.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox151.StyleName = ""
        Me.TextBox151.Value = "=Fields.TotalFaltasCT"
        formattingRule34.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule34.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox152.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule34})
        Me.TextBox152.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.047521591186523R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox152.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox152.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox152.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox152.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox152.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox152.StyleName = ""
        Me.TextBox152.Value = "=FIelds.TotalFaltasPS"
        formattingRule35.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule35.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox153.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule35})
        Me.TextBox153.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.447084426879883R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox153.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox153.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox153.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox153.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox153.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox153.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox153.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox153.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox153.StyleName = ""
        Me.TextBox153.Value = "=Fields.TotalPresencasHoras"
        formattingRule36.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule36.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox154.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule36})
        Me.TextBox154.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.547286987304688R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0988460779190063R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox154.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox154.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox154.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox154.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox154.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox154.StyleName = ""
        Me.TextBox154.Value = "=Fields.TotalPresencasDias"
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.809158802032471R), Telerik.Reporting.Drawing.Unit.Cm(4.000000476837158R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0832462310791R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.Color = System.Drawing.Color.Gray
        Me.TextBox27.Style.Font.Bold = True
        Me.TextBox27.Style.Font.Name = "Tahoma"
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "Controlo de Frequência (Tempos / Horas) - Formandos "
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.000000476837158R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.808958053588867R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.TextBox2.Style.Font.Name = "Tahoma"
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "= Fields.AnoLetivo"
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.920425415039062R), Telerik.Reporting.Drawing.Unit.Cm(4.000000476837158R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999992370605469R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.TextBox4.Style.Font.Name = "Tahoma"
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Turma:"
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.220624923706055R), Telerik.Reporting.Drawing.Unit.Cm(4.000000476837158R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Name = "Tahoma"
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.Turma"
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.71999990940094R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox39, Me.TextBox38, Me.TextBox1, Me.pbLogoRodape, Me.txtNomeMod, Me.txtEmpresa, Me.txtEscolaLicenciada})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox39.Format = "{0:t}"
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.7408333420753479R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9870918989181519R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox39.Style.Font.Name = "Tahoma"
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "= Now()"
        Me.TextBox38.Format = "{0:d}"
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.29104167222976685R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9870918989181519R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox38.Style.Font.Name = "Tahoma"
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "= Now()"
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.403959274291992R), Telerik.Reporting.Drawing.Unit.Cm(0.29104167222976685R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.123857021331787R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Impresso em:"
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.879791259765625R), Telerik.Reporting.Drawing.Unit.Cm(0.18520833551883698R))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(1.3523004055023193R))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.txtNomeMod.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194R), Telerik.Reporting.Drawing.Unit.Cm(0.18520833551883698R))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(33.000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtNomeMod.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNomeMod.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeMod.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtNomeMod.Style.Color = System.Drawing.Color.Black
        Me.txtNomeMod.Style.Font.Bold = False
        Me.txtNomeMod.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeMod.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtNomeMod.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMod.Value = ""
        Me.txtEmpresa.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        formattingRule37.Filters.Add(New Telerik.Reporting.Filter("=Fields.MostraLicenciamento", Telerik.Reporting.FilterOperator.Equal, "FALSE"))
        formattingRule37.Style.Visible = False
        Me.txtEmpresa.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule37})
        Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194R), Telerik.Reporting.Drawing.Unit.Cm(0.6614583134651184R))
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(52.00001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtEmpresa.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEmpresa.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtEmpresa.Style.Color = System.Drawing.Color.Black
        Me.txtEmpresa.Style.Font.Bold = False
        Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtEmpresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmpresa.Value = ""
        Me.txtEscolaLicenciada.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtEscolaLicenciada.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule37})
        Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194R), Telerik.Reporting.Drawing.Unit.Cm(1.137708306312561R))
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(64.0000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtEscolaLicenciada.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtEscolaLicenciada.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEscolaLicenciada.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtEscolaLicenciada.Style.Color = System.Drawing.Color.Black
        Me.txtEscolaLicenciada.Style.Font.Bold = False
        Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtEscolaLicenciada.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtEscolaLicenciada.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscolaLicenciada.Value = ""
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.0R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeCursoAnoInicioFim, Me.txtNomeEscola, Me.pbLogoEsquerda, Me.pbLogoSoMinEducacao, Me.pbLogoSoMinTrabalho, Me.pbLogoMinTrabalho, Me.pbLogoMinEducacao, Me.pbLogoDireita, Me.TextBox2, Me.TextBox27, Me.TextBox4, Me.TextBox5, Me.TextBox3, Me.TextBox7})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.TextBox3.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.TextBox3.CanGrow = False
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.6000001430511475R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.689659118652344R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox3.Style.BorderColor.Bottom = System.Drawing.Color.Navy
        Me.TextBox3.Style.BorderColor.Top = System.Drawing.Color.Navy
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox3.Value = " "
        Me.TextBox7.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.TextBox7.CanGrow = False
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.4147918224334717R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.689659118652344R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox7.Style.BorderColor.Bottom = System.Drawing.Color.Navy
        Me.TextBox7.Style.BorderColor.Top = System.Drawing.Color.Green
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox7.Value = " "
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape2, Me.Shape1})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.429656982421875R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.259999990463257R), Telerik.Reporting.Drawing.Unit.Mm(0.5R))
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(25.790000915527344R), Telerik.Reporting.Drawing.Unit.Mm(0.5R))
        Me.Shape1.Style.Color = System.Drawing.Color.Silver
        Me.DataSource = Me.ObjectDataSource1
        group27.GroupFooter = Me.groupFooterSection1
        group27.GroupHeader = Me.groupHeaderSection1
        group27.Name = "group27"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group27})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection1, Me.groupFooterSection1, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "Relatorio_CFF_P104"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule2})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(287.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
