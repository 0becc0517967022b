Namespace Relatorios.Alunos
Partial Class S003_Sub_FinalPAT
    Inherits Telerik.Reporting.Report


    Private Sub InitializeComponentPart5()
        Dim FormattingRule15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim Group9 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        '
        'TextBox340
        '
        FormattingRule15.Filters.Add(New Telerik.Reporting.Filter("= ReportItem.parent.parent.DataObject.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule15.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule15.Style.BackgroundColor = System.Drawing.Color.LightGray
        FormattingRule16.Filters.Add(New Telerik.Reporting.Filter("= ReportItem.parent.parent.DataObject.MostraLinhas", Telerik.Reporting.FilterOperator.Equal, "false"))
        FormattingRule16.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "= ReportItem.parent.parent.DataObject.ListaDados.Count"))
        FormattingRule16.Style.BorderColor.Bottom = System.Drawing.Color.LightGray
        FormattingRule16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule16.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        FormattingRule17.Filters.Add(New Telerik.Reporting.Filter("= IIF(ReportItem.parent.parent.DataObject.MostraLinhas OR ReportItem.parent.parent.DataObject.ComSombreado, true, false)", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule17.Style.BorderColor.Bottom = System.Drawing.Color.LightGray
        FormattingRule17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule17.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        FormattingRule18.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule18.Style.Color = System.Drawing.Color.Navy
        Me.TextBox340.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox340.Name = "TextBox340"
        Me.TextBox340.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.95000016689300537R), Telerik.Reporting.Drawing.Unit.Cm(0.34000000357627869R))
        Me.TextBox340.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox340.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox340.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox340.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox340.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox340.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox340.Style.Color = System.Drawing.Color.Black
        Me.TextBox340.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox340.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox340.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox340.Value = "= Fields.NMatricula"
        '
        'TextBox341
        '
        Me.TextBox341.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox341.Name = "TextBox341"
        Me.TextBox341.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8937506675720215R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox341.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox341.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox341.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox341.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox341.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox341.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox341.Style.Color = System.Drawing.Color.Black
        Me.TextBox341.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox341.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox341.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox341.Value = "= Fields.Nome"
        '
        'TextBox342
        '
        Me.TextBox342.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox342.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox342.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox342.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox342.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox342.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox342.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox342.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox342.Style.Color = System.Drawing.Color.Black
        Me.TextBox342.Style.Font.Name = "Arial"
        Me.TextBox342.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox342.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox342.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox342.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox342.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox342.TextWrap = False
        Me.TextBox342.Value = "= Fields.FJ1"
        '
        'TextBox343
        '
        Me.TextBox343.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox343.Name = "TextBox343"
        Me.TextBox343.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox343.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox343.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox343.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox343.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox343.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox343.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox343.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox343.Style.Color = System.Drawing.Color.Black
        Me.TextBox343.Style.Font.Name = "Arial"
        Me.TextBox343.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox343.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox343.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox343.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox343.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox343.TextWrap = False
        Me.TextBox343.Value = "= Fields.FI1"
        '
        'TextBox344
        '
        Me.TextBox344.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox344.Name = "TextBox344"
        Me.TextBox344.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox344.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox344.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox344.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox344.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox344.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox344.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox344.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox344.Style.Color = System.Drawing.Color.Black
        Me.TextBox344.Style.Font.Bold = True
        Me.TextBox344.Style.Font.Name = "Arial"
        Me.TextBox344.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox344.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox344.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox344.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox344.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox344.Value = "= Fields.CF1"
        '
        'TextBox345
        '
        Me.TextBox345.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox345.Name = "TextBox345"
        Me.TextBox345.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9500000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox345.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox345.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox345.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox345.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox345.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox345.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox345.Style.Color = System.Drawing.Color.Black
        Me.TextBox345.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox345.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox345.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox345.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox345.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox345.Value = "= Fields.NProcesso"
        '
        'TextBox346
        '
        Me.TextBox346.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox346.Name = "TextBox346"
        Me.TextBox346.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox346.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox346.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox346.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox346.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox346.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox346.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox346.Style.Color = System.Drawing.Color.Black
        Me.TextBox346.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox346.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox346.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox346.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox346.Value = "= Fields.Averbamentos"
        '
        'TextBox347
        '
        Me.TextBox347.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox347.Name = "TextBox347"
        Me.TextBox347.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox347.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox347.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox347.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox347.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox347.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox347.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox347.Style.Color = System.Drawing.Color.Black
        Me.TextBox347.Style.Font.Bold = True
        Me.TextBox347.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox347.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox347.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox347.Value = "= ReplaceIfZero(Fields.Pat)"
        '
        'TextBox348
        '
        Me.TextBox348.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox348.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox348.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox348.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox348.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox348.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox348.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox348.Style.Color = System.Drawing.Color.Black
        Me.TextBox348.Style.Font.Bold = True
        Me.TextBox348.Style.Font.Name = "Arial"
        Me.TextBox348.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox348.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox348.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox348.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox348.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox348.Value = "= Fields.AV7"
        '
        'TextBox349
        '
        Me.TextBox349.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox349.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox349.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox349.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox349.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox349.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox349.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox349.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox349.Style.Color = System.Drawing.Color.Black
        Me.TextBox349.Style.Font.Bold = True
        Me.TextBox349.Style.Font.Name = "Arial"
        Me.TextBox349.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox349.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox349.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox349.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox349.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox349.Value = "= Fields.CI7"
        '
        'TextBox350
        '
        Me.TextBox350.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox350.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox350.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox350.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox350.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox350.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox350.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox350.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox350.Style.Color = System.Drawing.Color.Black
        Me.TextBox350.Style.Font.Bold = True
        Me.TextBox350.Style.Font.Name = "Arial"
        Me.TextBox350.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox350.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox350.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox350.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox350.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox350.Value = "= Fields.CF7"
        '
        'TextBox351
        '
        Me.TextBox351.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox351.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox351.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox351.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox351.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox351.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox351.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox351.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox351.Style.Color = System.Drawing.Color.Black
        Me.TextBox351.Style.Font.Name = "Arial"
        Me.TextBox351.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox351.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox351.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox351.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox351.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox351.TextWrap = False
        Me.TextBox351.Value = "= Fields.FI7"
        '
        'TextBox352
        '
        Me.TextBox352.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox352.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox352.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox352.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox352.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox352.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox352.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox352.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox352.Style.Color = System.Drawing.Color.Black
        Me.TextBox352.Style.Font.Name = "Arial"
        Me.TextBox352.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox352.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox352.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox352.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox352.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox352.TextWrap = False
        Me.TextBox352.Value = "= Fields.FJ7"
        '
        'TextBox353
        '
        Me.TextBox353.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox353.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox353.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox353.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox353.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox353.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox353.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox353.Style.Color = System.Drawing.Color.Black
        Me.TextBox353.Style.Font.Bold = True
        Me.TextBox353.Style.Font.Name = "Arial"
        Me.TextBox353.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox353.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox353.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox353.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox353.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox353.Value = "= Fields.AV6"
        '
        'TextBox354
        '
        Me.TextBox354.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox354.Name = "TextBox354"
        Me.TextBox354.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox354.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox354.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox354.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox354.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox354.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox354.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox354.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox354.Style.Color = System.Drawing.Color.Black
        Me.TextBox354.Style.Font.Bold = True
        Me.TextBox354.Style.Font.Name = "Arial"
        Me.TextBox354.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox354.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox354.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox354.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox354.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox354.Value = "= Fields.CI6"
        '
        'TextBox355
        '
        Me.TextBox355.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox355.Name = "TextBox355"
        Me.TextBox355.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox355.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox355.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox355.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox355.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox355.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox355.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox355.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox355.Style.Color = System.Drawing.Color.Black
        Me.TextBox355.Style.Font.Bold = True
        Me.TextBox355.Style.Font.Name = "Arial"
        Me.TextBox355.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox355.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox355.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox355.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox355.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox355.Value = "= Fields.CF6"
        '
        'TextBox356
        '
        Me.TextBox356.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox356.Name = "TextBox356"
        Me.TextBox356.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox356.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox356.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox356.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox356.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox356.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox356.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox356.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox356.Style.Color = System.Drawing.Color.Black
        Me.TextBox356.Style.Font.Name = "Arial"
        Me.TextBox356.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox356.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox356.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox356.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox356.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox356.TextWrap = False
        Me.TextBox356.Value = "= Fields.FI6"
        '
        'TextBox357
        '
        Me.TextBox357.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox357.Name = "TextBox357"
        Me.TextBox357.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox357.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox357.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox357.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox357.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox357.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox357.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox357.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox357.Style.Color = System.Drawing.Color.Black
        Me.TextBox357.Style.Font.Name = "Arial"
        Me.TextBox357.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox357.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox357.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox357.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox357.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox357.TextWrap = False
        Me.TextBox357.Value = "= Fields.FJ6"
        '
        'TextBox358
        '
        Me.TextBox358.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox358.Name = "TextBox358"
        Me.TextBox358.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox358.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox358.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox358.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox358.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox358.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox358.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox358.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox358.Style.Color = System.Drawing.Color.Black
        Me.TextBox358.Style.Font.Bold = True
        Me.TextBox358.Style.Font.Name = "Arial"
        Me.TextBox358.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox358.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox358.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox358.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox358.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox358.Value = "= Fields.CI1"
        '
        'TextBox359
        '
        Me.TextBox359.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox359.Name = "TextBox359"
        Me.TextBox359.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox359.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox359.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox359.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox359.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox359.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox359.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox359.Style.Color = System.Drawing.Color.Black
        Me.TextBox359.Style.Font.Bold = True
        Me.TextBox359.Style.Font.Name = "Arial"
        Me.TextBox359.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox359.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox359.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox359.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox359.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox359.Value = "= Fields.AV1"
        '
        'TextBox360
        '
        Me.TextBox360.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox360.Name = "TextBox360"
        Me.TextBox360.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox360.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox360.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox360.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox360.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox360.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox360.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox360.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox360.Style.Color = System.Drawing.Color.Black
        Me.TextBox360.Style.Font.Name = "Arial"
        Me.TextBox360.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox360.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox360.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox360.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox360.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox360.TextWrap = False
        Me.TextBox360.Value = "= Fields.FJ2"
        '
        'TextBox361
        '
        Me.TextBox361.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox361.Name = "TextBox361"
        Me.TextBox361.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.45000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox361.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox361.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox361.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox361.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox361.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox361.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox361.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox361.Style.Color = System.Drawing.Color.Black
        Me.TextBox361.Style.Font.Name = "Arial"
        Me.TextBox361.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox361.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox361.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox361.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox361.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox361.TextWrap = False
        Me.TextBox361.Value = "= Fields.FI2"
        '
        'TextBox362
        '
        Me.TextBox362.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox362.Name = "TextBox362"
        Me.TextBox362.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox362.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox362.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox362.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox362.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox362.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox362.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox362.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox362.Style.Color = System.Drawing.Color.Black
        Me.TextBox362.Style.Font.Bold = True
        Me.TextBox362.Style.Font.Name = "Arial"
        Me.TextBox362.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox362.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox362.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox362.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox362.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox362.Value = "= Fields.CF2"
        '
        'TextBox363
        '
        Me.TextBox363.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox363.Name = "TextBox363"
        Me.TextBox363.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox363.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox363.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox363.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox363.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox363.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox363.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox363.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox363.Style.Color = System.Drawing.Color.Black
        Me.TextBox363.Style.Font.Bold = True
        Me.TextBox363.Style.Font.Name = "Arial"
        Me.TextBox363.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox363.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox363.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox363.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox363.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox363.Value = "= Fields.CI2"
        '
        'TextBox364
        '
        Me.TextBox364.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox364.Name = "TextBox364"
        Me.TextBox364.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox364.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox364.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox364.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox364.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox364.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox364.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox364.Style.Color = System.Drawing.Color.Black
        Me.TextBox364.Style.Font.Bold = True
        Me.TextBox364.Style.Font.Name = "Arial"
        Me.TextBox364.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox364.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox364.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox364.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox364.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox364.Value = "= Fields.AV2"
        '
        'TextBox365
        '
        Me.TextBox365.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox365.Name = "TextBox365"
        Me.TextBox365.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox365.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox365.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox365.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox365.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox365.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox365.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox365.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox365.Style.Color = System.Drawing.Color.Black
        Me.TextBox365.Style.Font.Name = "Arial"
        Me.TextBox365.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox365.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox365.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox365.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox365.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox365.TextWrap = False
        Me.TextBox365.Value = "= Fields.FJ3"
        '
        'TextBox366
        '
        Me.TextBox366.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox366.Name = "TextBox366"
        Me.TextBox366.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox366.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox366.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox366.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox366.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox366.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox366.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox366.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox366.Style.Color = System.Drawing.Color.Black
        Me.TextBox366.Style.Font.Name = "Arial"
        Me.TextBox366.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox366.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox366.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox366.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox366.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox366.TextWrap = False
        Me.TextBox366.Value = "= Fields.FI3"
        '
        'TextBox367
        '
        Me.TextBox367.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox367.Name = "TextBox367"
        Me.TextBox367.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox367.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox367.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox367.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox367.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox367.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox367.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox367.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox367.Style.Color = System.Drawing.Color.Black
        Me.TextBox367.Style.Font.Bold = True
        Me.TextBox367.Style.Font.Name = "Arial"
        Me.TextBox367.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox367.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox367.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox367.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox367.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox367.Value = "= Fields.CF3"
        '
        'TextBox368
        '
        Me.TextBox368.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox368.Name = "TextBox368"
        Me.TextBox368.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox368.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox368.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox368.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox368.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox368.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox368.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox368.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox368.Style.Color = System.Drawing.Color.Black
        Me.TextBox368.Style.Font.Bold = True
        Me.TextBox368.Style.Font.Name = "Arial"
        Me.TextBox368.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox368.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox368.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox368.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox368.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox368.Value = "= Fields.CI3"
        '
        'TextBox369
        '
        Me.TextBox369.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox369.Name = "TextBox369"
        Me.TextBox369.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.45000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox369.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox369.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox369.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox369.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox369.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox369.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox369.Style.Color = System.Drawing.Color.Black
        Me.TextBox369.Style.Font.Bold = True
        Me.TextBox369.Style.Font.Name = "Arial"
        Me.TextBox369.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox369.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox369.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox369.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox369.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox369.Value = "= Fields.AV3"
        '
        'TextBox370
        '
        Me.TextBox370.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox370.Name = "TextBox370"
        Me.TextBox370.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox370.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox370.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox370.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox370.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox370.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox370.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox370.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox370.Style.Color = System.Drawing.Color.Black
        Me.TextBox370.Style.Font.Name = "Arial"
        Me.TextBox370.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox370.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox370.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox370.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox370.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox370.TextWrap = False
        Me.TextBox370.Value = "= Fields.FJ4"
        '
        'TextBox371
        '
        Me.TextBox371.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox371.Name = "TextBox371"
        Me.TextBox371.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox371.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox371.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox371.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox371.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox371.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox371.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox371.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox371.Style.Color = System.Drawing.Color.Black
        Me.TextBox371.Style.Font.Name = "Arial"
        Me.TextBox371.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox371.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox371.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox371.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox371.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox371.TextWrap = False
        Me.TextBox371.Value = "= Fields.FI4"
        '
        'TextBox372
        '
        Me.TextBox372.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox372.Name = "TextBox372"
        Me.TextBox372.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox372.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox372.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox372.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox372.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox372.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox372.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox372.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox372.Style.Color = System.Drawing.Color.Black
        Me.TextBox372.Style.Font.Bold = True
        Me.TextBox372.Style.Font.Name = "Arial"
        Me.TextBox372.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox372.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox372.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox372.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox372.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox372.Value = "= Fields.CF4"
        '
        'TextBox373
        '
        Me.TextBox373.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox373.Name = "TextBox373"
        Me.TextBox373.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox373.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox373.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox373.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox373.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox373.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox373.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox373.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox373.Style.Color = System.Drawing.Color.Black
        Me.TextBox373.Style.Font.Bold = True
        Me.TextBox373.Style.Font.Name = "Arial"
        Me.TextBox373.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox373.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox373.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox373.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox373.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox373.Value = "= Fields.CI4"
        '
        'TextBox374
        '
        Me.TextBox374.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox374.Name = "TextBox374"
        Me.TextBox374.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox374.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox374.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox374.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox374.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox374.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox374.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox374.Style.Color = System.Drawing.Color.Black
        Me.TextBox374.Style.Font.Bold = True
        Me.TextBox374.Style.Font.Name = "Arial"
        Me.TextBox374.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox374.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox374.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox374.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox374.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox374.Value = "= Fields.AV4"
        '
        'TextBox375
        '
        Me.TextBox375.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox375.Name = "TextBox375"
        Me.TextBox375.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox375.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox375.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox375.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox375.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox375.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox375.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox375.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox375.Style.Color = System.Drawing.Color.Black
        Me.TextBox375.Style.Font.Name = "Arial"
        Me.TextBox375.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox375.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox375.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox375.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox375.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox375.TextWrap = False
        Me.TextBox375.Value = "= Fields.FJ5"
        '
        'TextBox376
        '
        Me.TextBox376.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox376.Name = "TextBox376"
        Me.TextBox376.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox376.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox376.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox376.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox376.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox376.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox376.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox376.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox376.Style.Color = System.Drawing.Color.Black
        Me.TextBox376.Style.Font.Name = "Arial"
        Me.TextBox376.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox376.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox376.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox376.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox376.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox376.TextWrap = False
        Me.TextBox376.Value = "= Fields.FI5"
        '
        'TextBox377
        '
        Me.TextBox377.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox377.Name = "TextBox377"
        Me.TextBox377.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox377.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox377.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox377.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox377.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox377.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox377.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox377.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox377.Style.Color = System.Drawing.Color.Black
        Me.TextBox377.Style.Font.Bold = True
        Me.TextBox377.Style.Font.Name = "Arial"
        Me.TextBox377.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox377.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox377.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox377.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox377.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox377.Value = "= Fields.CF5"
        '
        'TextBox378
        '
        Me.TextBox378.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox378.Name = "TextBox378"
        Me.TextBox378.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox378.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox378.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox378.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox378.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox378.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox378.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox378.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox378.Style.Color = System.Drawing.Color.Black
        Me.TextBox378.Style.Font.Bold = True
        Me.TextBox378.Style.Font.Name = "Arial"
        Me.TextBox378.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox378.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox378.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox378.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox378.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox378.Value = "= Fields.CI5"
        '
        'TextBox379
        '
        Me.TextBox379.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox379.Name = "TextBox379"
        Me.TextBox379.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox379.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox379.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox379.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox379.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox379.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox379.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox379.Style.Color = System.Drawing.Color.Black
        Me.TextBox379.Style.Font.Bold = True
        Me.TextBox379.Style.Font.Name = "Arial"
        Me.TextBox379.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox379.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox379.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox379.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox379.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox379.Value = "= Fields.AV5"
        '
        'TextBox410
        '
        Me.TextBox410.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox410.Name = "TextBox410"
        Me.TextBox410.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox410.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox410.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox410.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox410.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox410.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox410.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox410.Style.Color = System.Drawing.Color.Black
        Me.TextBox410.Style.Font.Bold = True
        Me.TextBox410.Style.Font.Name = "Arial"
        Me.TextBox410.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox410.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox410.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox410.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox410.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox410.Value = "= Fields.AV8"
        '
        'TextBox418
        '
        Me.TextBox418.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox418.Name = "TextBox418"
        Me.TextBox418.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox418.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox418.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox418.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox418.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox418.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox418.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox418.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox418.Style.Color = System.Drawing.Color.Black
        Me.TextBox418.Style.Font.Bold = True
        Me.TextBox418.Style.Font.Name = "Arial"
        Me.TextBox418.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox418.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox418.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox418.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox418.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox418.Value = "= Fields.CI8"
        '
        'TextBox434
        '
        Me.TextBox434.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox434.Name = "TextBox434"
        Me.TextBox434.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox434.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox434.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox434.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox434.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox434.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox434.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox434.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox434.Style.Color = System.Drawing.Color.Black
        Me.TextBox434.Style.Font.Bold = True
        Me.TextBox434.Style.Font.Name = "Arial"
        Me.TextBox434.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox434.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox434.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox434.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox434.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox434.Value = "= Fields.CF8"
        '
        'TextBox426
        '
        Me.TextBox426.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox426.Name = "TextBox426"
        Me.TextBox426.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox426.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox426.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox426.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox426.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox426.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox426.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox426.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox426.Style.Color = System.Drawing.Color.Black
        Me.TextBox426.Style.Font.Name = "Arial"
        Me.TextBox426.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox426.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox426.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox426.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox426.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox426.TextWrap = False
        Me.TextBox426.Value = "= Fields.FI8"
        '
        'TextBox394
        '
        Me.TextBox394.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16, FormattingRule17, FormattingRule18})
        Me.TextBox394.Name = "TextBox394"
        Me.TextBox394.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox394.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox394.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox394.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox394.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox394.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox394.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox394.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox394.Style.Color = System.Drawing.Color.Black
        Me.TextBox394.Style.Font.Name = "Arial"
        Me.TextBox394.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox394.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox394.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox394.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox394.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox394.TextWrap = False
        Me.TextBox394.Value = "= Fields.FJ8"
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
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        Me.DataSource = Me.ObjectDataSource1
        '
        'group19
        '
        Group9.GroupFooter = Me.grpFooterFinalPAT
        Group9.GroupHeader = Me.grpHeaderFinalPAT
        Group9.Name = "group19"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group9})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.grpHeaderFinalPAT, Me.grpFooterFinalPAT})
        Me.Name = "RelatorioS003EX"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule2})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(28.66999053955078R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
