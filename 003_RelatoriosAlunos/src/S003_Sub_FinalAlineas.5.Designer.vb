Namespace Relatorios.Alunos
Partial Public Class S003_Sub_FinalAlineas
    Inherits Telerik.Reporting.Report

#Region "Component Designer generated code"

    Private Sub InitializeComponentPart5()
        Dim formattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim group5 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        '
        'TextBox108
        '
        formattingRule8.Filters.Add(New Telerik.Reporting.Filter("= ReportItem.parent.parent.DataObject.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule8.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule8.Style.BackgroundColor = System.Drawing.Color.LightGray
        formattingRule11.Filters.Add(New Telerik.Reporting.Filter("= ReportItem.parent.parent.DataObject.MostraLinhas", Telerik.Reporting.FilterOperator.Equal, "false"))
        formattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "= ReportItem.parent.parent.DataObject.ListaDados.Count"))
        formattingRule11.Style.BorderColor.Bottom = System.Drawing.Color.LightGray
        formattingRule11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule11.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        formattingRule12.Filters.Add(New Telerik.Reporting.Filter("= IIF(ReportItem.parent.parent.DataObject.MostraLinhas OR ReportItem.parent.paren" & _
                "t.DataObject.ComSombreado, true, false)", Telerik.Reporting.FilterOperator.[Equal], "true"))
        formattingRule12.Style.BorderColor.Bottom = System.Drawing.Color.LightGray
        formattingRule12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule12.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        formattingRule13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox108.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.95000022649765014R), Telerik.Reporting.Drawing.Unit.Cm(0.33999997377395629R))
        Me.TextBox108.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox108.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox108.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox108.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox108.Style.Color = System.Drawing.Color.Black
        Me.TextBox108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox108.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox108.Value = "= Fields.NMatricula"
        '
        'TextBox109
        '
        Me.TextBox109.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.9499998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox109.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox109.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox109.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox109.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox109.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox109.Style.Color = System.Drawing.Color.Black
        Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox109.Value = "= Fields.Nome"
        '
        'TextBox110
        '
        Me.TextBox110.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox110.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox110.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox110.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox110.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox110.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox110.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox110.Style.Color = System.Drawing.Color.Black
        Me.TextBox110.Style.Font.Name = "Arial"
        Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox110.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox110.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox110.TextWrap = False
        Me.TextBox110.Value = "= Fields.FJ1"
        '
        'TextBox224
        '
        Me.TextBox224.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox224.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox224.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox224.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox224.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox224.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox224.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox224.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox224.Style.Color = System.Drawing.Color.Black
        Me.TextBox224.Style.Font.Name = "Arial"
        Me.TextBox224.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox224.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox224.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox224.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox224.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox224.TextWrap = False
        Me.TextBox224.Value = "= Fields.FI1"
        '
        'TextBox225
        '
        Me.TextBox225.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox225.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox225.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox225.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox225.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox225.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox225.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox225.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox225.Style.Color = System.Drawing.Color.Black
        Me.TextBox225.Style.Font.Bold = True
        Me.TextBox225.Style.Font.Name = "Arial"
        Me.TextBox225.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox225.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox225.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox225.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox225.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox225.Value = "= Fields.CF1"
        '
        'TextBox226
        '
        Me.TextBox226.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.94999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox226.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox226.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox226.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox226.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox226.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox226.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox226.Style.Color = System.Drawing.Color.Black
        Me.TextBox226.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox226.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox226.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox226.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox226.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox226.Value = "= Fields.NProcesso"
        '
        'TextBox229
        '
        Me.TextBox229.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6000008583068848R), Telerik.Reporting.Drawing.Unit.Cm(0.3399999737739563R))
        Me.TextBox229.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox229.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox229.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox229.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox229.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox229.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox229.Style.Color = System.Drawing.Color.Black
        Me.TextBox229.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox229.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox229.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox229.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox229.Value = "= Fields.Averbamentos"
        '
        'TextBox233
        '
        Me.TextBox233.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox233.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox233.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox233.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox233.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox233.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox233.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox233.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox233.Style.Color = System.Drawing.Color.Black
        Me.TextBox233.Style.Font.Bold = True
        Me.TextBox233.Style.Font.Name = "Arial"
        Me.TextBox233.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox233.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox233.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox233.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox233.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox233.Value = "= Fields.AV7"
        '
        'TextBox235
        '
        Me.TextBox235.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox235.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox235.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox235.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox235.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox235.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox235.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox235.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox235.Style.Color = System.Drawing.Color.Black
        Me.TextBox235.Style.Font.Bold = True
        Me.TextBox235.Style.Font.Name = "Arial"
        Me.TextBox235.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox235.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox235.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox235.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox235.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox235.Value = "= Fields.CI7"
        '
        'TextBox236
        '
        Me.TextBox236.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox236.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox236.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox236.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox236.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox236.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox236.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox236.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox236.Style.Color = System.Drawing.Color.Black
        Me.TextBox236.Style.Font.Bold = True
        Me.TextBox236.Style.Font.Name = "Arial"
        Me.TextBox236.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox236.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox236.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox236.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox236.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox236.Value = "= Fields.CF7"
        '
        'TextBox237
        '
        Me.TextBox237.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox237.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox237.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox237.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox237.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox237.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox237.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox237.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox237.Style.Color = System.Drawing.Color.Black
        Me.TextBox237.Style.Font.Name = "Arial"
        Me.TextBox237.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox237.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox237.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox237.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox237.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox237.TextWrap = False
        Me.TextBox237.Value = "= Fields.FI7"
        '
        'TextBox238
        '
        Me.TextBox238.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox238.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox238.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox238.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox238.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox238.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox238.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox238.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox238.Style.Color = System.Drawing.Color.Black
        Me.TextBox238.Style.Font.Name = "Arial"
        Me.TextBox238.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox238.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox238.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox238.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox238.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox238.TextWrap = False
        Me.TextBox238.Value = "= Fields.FJ7"
        '
        'TextBox240
        '
        Me.TextBox240.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox240.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox240.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox240.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox240.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox240.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox240.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox240.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox240.Style.Color = System.Drawing.Color.Black
        Me.TextBox240.Style.Font.Bold = True
        Me.TextBox240.Style.Font.Name = "Arial"
        Me.TextBox240.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox240.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox240.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox240.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox240.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox240.Value = "= Fields.AV6"
        '
        'TextBox241
        '
        Me.TextBox241.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox241.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox241.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox241.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox241.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox241.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox241.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox241.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox241.Style.Color = System.Drawing.Color.Black
        Me.TextBox241.Style.Font.Bold = True
        Me.TextBox241.Style.Font.Name = "Arial"
        Me.TextBox241.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox241.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox241.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox241.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox241.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox241.Value = "= Fields.CI6"
        '
        'TextBox243
        '
        Me.TextBox243.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox243.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox243.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox243.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox243.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox243.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox243.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox243.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox243.Style.Color = System.Drawing.Color.Black
        Me.TextBox243.Style.Font.Bold = True
        Me.TextBox243.Style.Font.Name = "Arial"
        Me.TextBox243.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox243.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox243.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox243.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox243.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox243.Value = "= Fields.CF6"
        '
        'TextBox244
        '
        Me.TextBox244.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox244.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox244.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox244.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox244.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox244.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox244.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox244.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox244.Style.Color = System.Drawing.Color.Black
        Me.TextBox244.Style.Font.Name = "Arial"
        Me.TextBox244.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox244.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox244.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox244.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox244.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox244.TextWrap = False
        Me.TextBox244.Value = "= Fields.FI6"
        '
        'TextBox245
        '
        Me.TextBox245.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox245.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox245.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox245.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox245.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox245.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox245.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox245.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox245.Style.Color = System.Drawing.Color.Black
        Me.TextBox245.Style.Font.Name = "Arial"
        Me.TextBox245.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox245.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox245.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox245.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox245.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox245.TextWrap = False
        Me.TextBox245.Value = "= Fields.FJ6"
        '
        'TextBox246
        '
        Me.TextBox246.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.45000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox246.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox246.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox246.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox246.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox246.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox246.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox246.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox246.Style.Color = System.Drawing.Color.Black
        Me.TextBox246.Style.Font.Bold = True
        Me.TextBox246.Style.Font.Name = "Arial"
        Me.TextBox246.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox246.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox246.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox246.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox246.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox246.Value = "= Fields.CI1"
        '
        'TextBox247
        '
        Me.TextBox247.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.45000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox247.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox247.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox247.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox247.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox247.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox247.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox247.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox247.Style.Color = System.Drawing.Color.Black
        Me.TextBox247.Style.Font.Bold = True
        Me.TextBox247.Style.Font.Name = "Arial"
        Me.TextBox247.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox247.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox247.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox247.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox247.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox247.Value = "= Fields.AV1"
        '
        'TextBox249
        '
        Me.TextBox249.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox249.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox249.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox249.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox249.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox249.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox249.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox249.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox249.Style.Color = System.Drawing.Color.Black
        Me.TextBox249.Style.Font.Name = "Arial"
        Me.TextBox249.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox249.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox249.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox249.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox249.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox249.TextWrap = False
        Me.TextBox249.Value = "= Fields.FJ2"
        '
        'TextBox251
        '
        Me.TextBox251.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox251.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox251.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox251.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox251.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox251.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox251.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox251.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox251.Style.Color = System.Drawing.Color.Black
        Me.TextBox251.Style.Font.Name = "Arial"
        Me.TextBox251.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox251.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox251.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox251.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox251.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox251.TextWrap = False
        Me.TextBox251.Value = "= Fields.FI2"
        '
        'TextBox253
        '
        Me.TextBox253.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox253.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox253.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox253.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox253.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox253.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox253.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox253.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox253.Style.Color = System.Drawing.Color.Black
        Me.TextBox253.Style.Font.Bold = True
        Me.TextBox253.Style.Font.Name = "Arial"
        Me.TextBox253.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox253.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox253.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox253.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox253.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox253.Value = "= Fields.CF2"
        '
        'TextBox255
        '
        Me.TextBox255.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999992847442627R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox255.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox255.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox255.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox255.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox255.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox255.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox255.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox255.Style.Color = System.Drawing.Color.Black
        Me.TextBox255.Style.Font.Bold = True
        Me.TextBox255.Style.Font.Name = "Arial"
        Me.TextBox255.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox255.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox255.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox255.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox255.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox255.Value = "= Fields.CI2"
        '
        'TextBox256
        '
        Me.TextBox256.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox256.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox256.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox256.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox256.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox256.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox256.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox256.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox256.Style.Color = System.Drawing.Color.Black
        Me.TextBox256.Style.Font.Bold = True
        Me.TextBox256.Style.Font.Name = "Arial"
        Me.TextBox256.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox256.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox256.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox256.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox256.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox256.Value = "= Fields.AV2"
        '
        'TextBox257
        '
        Me.TextBox257.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox257.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox257.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox257.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox257.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox257.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox257.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox257.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox257.Style.Color = System.Drawing.Color.Black
        Me.TextBox257.Style.Font.Name = "Arial"
        Me.TextBox257.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox257.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox257.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox257.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox257.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox257.TextWrap = False
        Me.TextBox257.Value = "= Fields.FJ3"
        '
        'TextBox258
        '
        Me.TextBox258.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox258.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox258.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox258.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox258.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox258.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox258.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox258.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox258.Style.Color = System.Drawing.Color.Black
        Me.TextBox258.Style.Font.Name = "Arial"
        Me.TextBox258.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox258.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox258.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox258.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox258.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox258.TextWrap = False
        Me.TextBox258.Value = "= Fields.FI3"
        '
        'TextBox259
        '
        Me.TextBox259.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox259.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox259.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox259.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox259.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox259.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox259.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox259.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox259.Style.Color = System.Drawing.Color.Black
        Me.TextBox259.Style.Font.Bold = True
        Me.TextBox259.Style.Font.Name = "Arial"
        Me.TextBox259.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox259.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox259.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox259.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox259.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox259.Value = "= Fields.CF3"
        '
        'TextBox260
        '
        Me.TextBox260.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox260.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox260.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox260.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox260.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox260.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox260.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox260.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox260.Style.Color = System.Drawing.Color.Black
        Me.TextBox260.Style.Font.Bold = True
        Me.TextBox260.Style.Font.Name = "Arial"
        Me.TextBox260.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox260.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox260.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox260.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox260.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox260.Value = "= Fields.CI3"
        '
        'TextBox261
        '
        Me.TextBox261.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox261.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox261.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox261.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox261.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox261.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox261.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox261.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox261.Style.Color = System.Drawing.Color.Black
        Me.TextBox261.Style.Font.Bold = True
        Me.TextBox261.Style.Font.Name = "Arial"
        Me.TextBox261.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox261.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox261.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox261.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox261.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox261.Value = "= Fields.AV3"
        '
        'TextBox262
        '
        Me.TextBox262.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox262.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox262.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox262.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox262.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox262.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox262.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox262.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox262.Style.Color = System.Drawing.Color.Black
        Me.TextBox262.Style.Font.Name = "Arial"
        Me.TextBox262.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox262.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox262.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox262.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox262.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox262.TextWrap = False
        Me.TextBox262.Value = "= Fields.FJ4"
        '
        'TextBox263
        '
        Me.TextBox263.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox263.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox263.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox263.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox263.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox263.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox263.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox263.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox263.Style.Color = System.Drawing.Color.Black
        Me.TextBox263.Style.Font.Name = "Arial"
        Me.TextBox263.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox263.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox263.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox263.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox263.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox263.TextWrap = False
        Me.TextBox263.Value = "= Fields.FI4"
        '
        'TextBox264
        '
        Me.TextBox264.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox264.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox264.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox264.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox264.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox264.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox264.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox264.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox264.Style.Color = System.Drawing.Color.Black
        Me.TextBox264.Style.Font.Bold = True
        Me.TextBox264.Style.Font.Name = "Arial"
        Me.TextBox264.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox264.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox264.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox264.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox264.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox264.Value = "= Fields.CF4"
        '
        'TextBox265
        '
        Me.TextBox265.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox265.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox265.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox265.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox265.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox265.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox265.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox265.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox265.Style.Color = System.Drawing.Color.Black
        Me.TextBox265.Style.Font.Bold = True
        Me.TextBox265.Style.Font.Name = "Arial"
        Me.TextBox265.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox265.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox265.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox265.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox265.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox265.Value = "= Fields.CI4"
        '
        'TextBox266
        '
        Me.TextBox266.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox266.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox266.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox266.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox266.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox266.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox266.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox266.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox266.Style.Color = System.Drawing.Color.Black
        Me.TextBox266.Style.Font.Bold = True
        Me.TextBox266.Style.Font.Name = "Arial"
        Me.TextBox266.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox266.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox266.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox266.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox266.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox266.Value = "= Fields.AV4"
        '
        'TextBox267
        '
        Me.TextBox267.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox267.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox267.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox267.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox267.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox267.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox267.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox267.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox267.Style.Color = System.Drawing.Color.Black
        Me.TextBox267.Style.Font.Name = "Arial"
        Me.TextBox267.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox267.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox267.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox267.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox267.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox267.TextWrap = False
        Me.TextBox267.Value = "= Fields.FJ5"
        '
        'TextBox268
        '
        Me.TextBox268.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox268.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox268.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox268.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox268.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox268.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox268.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox268.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox268.Style.Color = System.Drawing.Color.Black
        Me.TextBox268.Style.Font.Name = "Arial"
        Me.TextBox268.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox268.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox268.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox268.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox268.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox268.TextWrap = False
        Me.TextBox268.Value = "= Fields.FI5"
        '
        'TextBox269
        '
        Me.TextBox269.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox269.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox269.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox269.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox269.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox269.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox269.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox269.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox269.Style.Color = System.Drawing.Color.Black
        Me.TextBox269.Style.Font.Bold = True
        Me.TextBox269.Style.Font.Name = "Arial"
        Me.TextBox269.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox269.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox269.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox269.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox269.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox269.Value = "= Fields.CF5"
        '
        'TextBox270
        '
        Me.TextBox270.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox270.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox270.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox270.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox270.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox270.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox270.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox270.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox270.Style.Color = System.Drawing.Color.Black
        Me.TextBox270.Style.Font.Bold = True
        Me.TextBox270.Style.Font.Name = "Arial"
        Me.TextBox270.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox270.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox270.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox270.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox270.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox270.Value = "= Fields.CI5"
        '
        'TextBox271
        '
        Me.TextBox271.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox271.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox271.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox271.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox271.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox271.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox271.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox271.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox271.Style.Color = System.Drawing.Color.Black
        Me.TextBox271.Style.Font.Bold = True
        Me.TextBox271.Style.Font.Name = "Arial"
        Me.TextBox271.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox271.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox271.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox271.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox271.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox271.Value = "= Fields.AV5"
        '
        'TextBox272
        '
        Me.TextBox272.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox272.Name = "TextBox272"
        Me.TextBox272.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox272.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox272.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox272.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox272.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox272.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox272.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox272.Style.Color = System.Drawing.Color.Black
        Me.TextBox272.Style.Font.Name = "Arial"
        Me.TextBox272.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox272.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox272.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox272.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox272.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox272.Value = "= Fields.Al1"
        '
        'TextBox273
        '
        Me.TextBox273.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox273.Name = "TextBox273"
        Me.TextBox273.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox273.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox273.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox273.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox273.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox273.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox273.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox273.Style.Color = System.Drawing.Color.Black
        Me.TextBox273.Style.Font.Name = "Arial"
        Me.TextBox273.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox273.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox273.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox273.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox273.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox273.Value = "= Fields.Al2"
        '
        'TextBox274
        '
        Me.TextBox274.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox274.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox274.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox274.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox274.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox274.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox274.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox274.Style.Color = System.Drawing.Color.Black
        Me.TextBox274.Style.Font.Name = "Arial"
        Me.TextBox274.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox274.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox274.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox274.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox274.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox274.Value = "= Fields.Al3"
        '
        'TextBox275
        '
        Me.TextBox275.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox275.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox275.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox275.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox275.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox275.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox275.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox275.Style.Color = System.Drawing.Color.Black
        Me.TextBox275.Style.Font.Name = "Arial"
        Me.TextBox275.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox275.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox275.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox275.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox275.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox275.Value = "= Fields.Al4"
        '
        'TextBox276
        '
        Me.TextBox276.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox276.Name = "TextBox276"
        Me.TextBox276.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox276.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox276.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox276.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox276.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox276.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox276.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox276.Style.Color = System.Drawing.Color.Black
        Me.TextBox276.Style.Font.Name = "Arial"
        Me.TextBox276.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox276.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox276.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox276.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox276.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox276.Value = "= Fields.Al5"
        '
        'TextBox277
        '
        Me.TextBox277.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox277.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox277.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox277.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox277.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox277.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox277.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox277.Style.Color = System.Drawing.Color.Black
        Me.TextBox277.Style.Font.Name = "Arial"
        Me.TextBox277.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox277.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox277.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox277.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox277.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox277.Value = "= Fields.Al6"
        '
        'TextBox278
        '
        Me.TextBox278.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule11, formattingRule12, formattingRule13})
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox278.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox278.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox278.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox278.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox278.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox278.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox278.Style.Color = System.Drawing.Color.Black
        Me.TextBox278.Style.Font.Name = "Arial"
        Me.TextBox278.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox278.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox278.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox278.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox278.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox278.Value = "= Fields.Al7"
        '
        'TextBox121
        '
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999920725822449R), Telerik.Reporting.Drawing.Unit.Cm(0.49999940395355225R))
        Me.TextBox121.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox121.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox121.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox121.Style.Color = System.Drawing.Color.Black
        Me.TextBox121.Style.Font.Name = "Arial"
        Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox121.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox121.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox121.Value = "= Fields.AV1"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        Me.DataSource = Me.ObjectDataSource1
        '
        'group18
        '
        group5.GroupFooter = Me.grpFooterFinalAlineas
        group5.GroupHeader = Me.grpHeaderFinalAlineas
        group5.Name = "group18"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group5})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.grpHeaderFinalAlineas, Me.grpFooterFinalAlineas})
        Me.Name = "RelatorioS003EX"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(28.66999053955078R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

End Class
End Namespace
