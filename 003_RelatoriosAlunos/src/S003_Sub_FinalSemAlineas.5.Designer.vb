Namespace Relatorios.Alunos
Partial Class S003_Sub_FinalSemAlineas
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart5()
        Dim FormattingRule43 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule44 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule45 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule46 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim Group41 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        '
        'FormattingRule43
        '
        FormattingRule43.Filters.Add(New Telerik.Reporting.Filter("= ReportItem.parent.parent.DataObject.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule43.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule43.Style.BackgroundColor = System.Drawing.Color.LightGray
        '
        'FormattingRule44
        '
        FormattingRule44.Filters.Add(New Telerik.Reporting.Filter("= ReportItem.parent.parent.DataObject.MostraLinhas", Telerik.Reporting.FilterOperator.Equal, "false"))
        FormattingRule44.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "= ReportItem.parent.parent.DataObject.ListaDados.Count"))
        FormattingRule44.Style.BorderColor.Bottom = System.Drawing.Color.LightGray
        FormattingRule44.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        FormattingRule44.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'FormattingRule45
        '
        FormattingRule45.Filters.Add(New Telerik.Reporting.Filter("= IIF(ReportItem.parent.parent.DataObject.MostraLinhas OR ReportItem.parent.parent.DataObject.ComSombreado, true, false)", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule45.Style.BorderColor.Bottom = System.Drawing.Color.LightGray
        FormattingRule45.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        FormattingRule45.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'FormattingRule46
        '
        FormattingRule46.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule46.Style.Color = System.Drawing.Color.Navy
        '
        'TextBox583
        '
        Me.TextBox583.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox583.Name = "TextBox583"
        Me.TextBox583.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.95000016689300537R), Telerik.Reporting.Drawing.Unit.Cm(0.34000000357627869R))
        Me.TextBox583.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox583.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox583.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox583.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox583.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox583.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox583.Style.Color = System.Drawing.Color.Black
        Me.TextBox583.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox583.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox583.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox583.Value = "= Fields.NMatricula"
        '
        'TextBox584
        '
        Me.TextBox584.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox584.Name = "TextBox584"
        Me.TextBox584.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5558362007141113R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox584.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox584.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox584.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox584.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox584.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox584.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox584.Style.Color = System.Drawing.Color.Black
        Me.TextBox584.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox584.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox584.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox584.Value = "= Fields.Nome"
        '
        'TextBox585
        '
        Me.TextBox585.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox585.Name = "TextBox585"
        Me.TextBox585.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox585.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox585.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox585.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox585.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox585.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox585.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox585.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox585.Style.Color = System.Drawing.Color.Black
        Me.TextBox585.Style.Font.Name = "Arial"
        Me.TextBox585.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox585.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox585.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox585.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox585.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox585.TextWrap = False
        Me.TextBox585.Value = "= Fields.FJ1"
        '
        'TextBox586
        '
        Me.TextBox586.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox586.Name = "TextBox586"
        Me.TextBox586.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox586.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox586.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox586.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox586.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox586.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox586.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox586.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox586.Style.Color = System.Drawing.Color.Black
        Me.TextBox586.Style.Font.Name = "Arial"
        Me.TextBox586.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox586.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox586.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox586.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox586.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox586.TextWrap = False
        Me.TextBox586.Value = "= Fields.FI1"
        '
        'TextBox587
        '
        Me.TextBox587.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox587.Name = "TextBox587"
        Me.TextBox587.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox587.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox587.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox587.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox587.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox587.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox587.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox587.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox587.Style.Color = System.Drawing.Color.Black
        Me.TextBox587.Style.Font.Bold = True
        Me.TextBox587.Style.Font.Name = "Arial"
        Me.TextBox587.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox587.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox587.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox587.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox587.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox587.Value = "= Fields.CF1"
        '
        'TextBox588
        '
        Me.TextBox588.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox588.Name = "TextBox588"
        Me.TextBox588.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9500001072883606R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox588.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox588.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox588.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox588.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox588.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox588.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox588.Style.Color = System.Drawing.Color.Black
        Me.TextBox588.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox588.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox588.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox588.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox588.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox588.Value = "= Fields.NProcesso"
        '
        'TextBox589
        '
        Me.TextBox589.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox589.Name = "TextBox589"
        Me.TextBox589.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.3399999737739563R))
        Me.TextBox589.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox589.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox589.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox589.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox589.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox589.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox589.Style.Color = System.Drawing.Color.Black
        Me.TextBox589.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox589.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox589.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox589.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox589.Value = "= Fields.Averbamentos"
        '
        'TextBox591
        '
        Me.TextBox591.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox591.Name = "TextBox591"
        Me.TextBox591.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox591.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox591.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox591.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox591.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox591.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox591.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox591.Style.Color = System.Drawing.Color.Black
        Me.TextBox591.Style.Font.Bold = True
        Me.TextBox591.Style.Font.Name = "Arial"
        Me.TextBox591.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox591.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox591.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox591.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox591.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox591.Value = "= Fields.AV7"
        '
        'TextBox592
        '
        Me.TextBox592.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox592.Name = "TextBox592"
        Me.TextBox592.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox592.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox592.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox592.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox592.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox592.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox592.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox592.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox592.Style.Color = System.Drawing.Color.Black
        Me.TextBox592.Style.Font.Bold = True
        Me.TextBox592.Style.Font.Name = "Arial"
        Me.TextBox592.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox592.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox592.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox592.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox592.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox592.Value = "= Fields.CI7"
        '
        'TextBox593
        '
        Me.TextBox593.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox593.Name = "TextBox593"
        Me.TextBox593.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.45000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox593.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox593.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox593.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox593.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox593.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox593.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox593.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox593.Style.Color = System.Drawing.Color.Black
        Me.TextBox593.Style.Font.Bold = True
        Me.TextBox593.Style.Font.Name = "Arial"
        Me.TextBox593.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox593.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox593.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox593.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox593.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox593.Value = "= Fields.CF7"
        '
        'TextBox594
        '
        Me.TextBox594.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox594.Name = "TextBox594"
        Me.TextBox594.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox594.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox594.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox594.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox594.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox594.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox594.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox594.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox594.Style.Color = System.Drawing.Color.Black
        Me.TextBox594.Style.Font.Name = "Arial"
        Me.TextBox594.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox594.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox594.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox594.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox594.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox594.TextWrap = False
        Me.TextBox594.Value = "= Fields.FI7"
        '
        'TextBox595
        '
        Me.TextBox595.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox595.Name = "TextBox595"
        Me.TextBox595.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox595.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox595.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox595.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox595.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox595.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox595.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox595.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox595.Style.Color = System.Drawing.Color.Black
        Me.TextBox595.Style.Font.Name = "Arial"
        Me.TextBox595.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox595.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox595.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox595.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox595.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox595.TextWrap = False
        Me.TextBox595.Value = "= Fields.FJ7"
        '
        'TextBox596
        '
        Me.TextBox596.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox596.Name = "TextBox596"
        Me.TextBox596.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox596.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox596.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox596.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox596.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox596.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox596.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox596.Style.Color = System.Drawing.Color.Black
        Me.TextBox596.Style.Font.Bold = True
        Me.TextBox596.Style.Font.Name = "Arial"
        Me.TextBox596.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox596.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox596.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox596.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox596.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox596.Value = "= Fields.AV6"
        '
        'TextBox597
        '
        Me.TextBox597.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox597.Name = "TextBox597"
        Me.TextBox597.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox597.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox597.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox597.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox597.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox597.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox597.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox597.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox597.Style.Color = System.Drawing.Color.Black
        Me.TextBox597.Style.Font.Bold = True
        Me.TextBox597.Style.Font.Name = "Arial"
        Me.TextBox597.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox597.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox597.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox597.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox597.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox597.Value = "= Fields.CI6"
        '
        'TextBox598
        '
        Me.TextBox598.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox598.Name = "TextBox598"
        Me.TextBox598.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox598.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox598.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox598.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox598.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox598.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox598.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox598.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox598.Style.Color = System.Drawing.Color.Black
        Me.TextBox598.Style.Font.Bold = True
        Me.TextBox598.Style.Font.Name = "Arial"
        Me.TextBox598.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox598.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox598.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox598.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox598.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox598.Value = "= Fields.CF6"
        '
        'TextBox599
        '
        Me.TextBox599.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox599.Name = "TextBox599"
        Me.TextBox599.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox599.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox599.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox599.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox599.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox599.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox599.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox599.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox599.Style.Color = System.Drawing.Color.Black
        Me.TextBox599.Style.Font.Name = "Arial"
        Me.TextBox599.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox599.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox599.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox599.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox599.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox599.TextWrap = False
        Me.TextBox599.Value = "= Fields.FI6"
        '
        'TextBox600
        '
        Me.TextBox600.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox600.Name = "TextBox600"
        Me.TextBox600.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox600.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox600.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox600.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox600.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox600.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox600.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox600.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox600.Style.Color = System.Drawing.Color.Black
        Me.TextBox600.Style.Font.Name = "Arial"
        Me.TextBox600.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox600.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox600.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox600.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox600.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox600.TextWrap = False
        Me.TextBox600.Value = "= Fields.FJ6"
        '
        'TextBox601
        '
        Me.TextBox601.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox601.Name = "TextBox601"
        Me.TextBox601.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox601.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox601.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox601.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox601.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox601.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox601.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox601.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox601.Style.Color = System.Drawing.Color.Black
        Me.TextBox601.Style.Font.Bold = True
        Me.TextBox601.Style.Font.Name = "Arial"
        Me.TextBox601.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox601.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox601.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox601.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox601.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox601.Value = "= Fields.CI1"
        '
        'TextBox602
        '
        Me.TextBox602.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox602.Name = "TextBox602"
        Me.TextBox602.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox602.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox602.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox602.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox602.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox602.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox602.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox602.Style.Color = System.Drawing.Color.Black
        Me.TextBox602.Style.Font.Bold = True
        Me.TextBox602.Style.Font.Name = "Arial"
        Me.TextBox602.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox602.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox602.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox602.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox602.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox602.Value = "= Fields.AV1"
        '
        'TextBox603
        '
        Me.TextBox603.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox603.Name = "TextBox603"
        Me.TextBox603.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox603.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox603.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox603.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox603.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox603.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox603.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox603.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox603.Style.Color = System.Drawing.Color.Black
        Me.TextBox603.Style.Font.Name = "Arial"
        Me.TextBox603.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox603.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox603.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox603.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox603.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox603.TextWrap = False
        Me.TextBox603.Value = "= Fields.FJ2"
        '
        'TextBox604
        '
        Me.TextBox604.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox604.Name = "TextBox604"
        Me.TextBox604.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox604.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox604.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox604.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox604.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox604.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox604.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox604.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox604.Style.Color = System.Drawing.Color.Black
        Me.TextBox604.Style.Font.Name = "Arial"
        Me.TextBox604.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox604.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox604.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox604.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox604.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox604.TextWrap = False
        Me.TextBox604.Value = "= Fields.FI2"
        '
        'TextBox605
        '
        Me.TextBox605.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox605.Name = "TextBox605"
        Me.TextBox605.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox605.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox605.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox605.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox605.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox605.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox605.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox605.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox605.Style.Color = System.Drawing.Color.Black
        Me.TextBox605.Style.Font.Bold = True
        Me.TextBox605.Style.Font.Name = "Arial"
        Me.TextBox605.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox605.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox605.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox605.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox605.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox605.Value = "= Fields.CF2"
        '
        'TextBox606
        '
        Me.TextBox606.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox606.Name = "TextBox606"
        Me.TextBox606.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox606.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox606.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox606.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox606.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox606.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox606.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox606.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox606.Style.Color = System.Drawing.Color.Black
        Me.TextBox606.Style.Font.Bold = True
        Me.TextBox606.Style.Font.Name = "Arial"
        Me.TextBox606.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox606.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox606.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox606.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox606.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox606.Value = "= Fields.CI2"
        '
        'TextBox607
        '
        Me.TextBox607.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox607.Name = "TextBox607"
        Me.TextBox607.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox607.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox607.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox607.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox607.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox607.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox607.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox607.Style.Color = System.Drawing.Color.Black
        Me.TextBox607.Style.Font.Bold = True
        Me.TextBox607.Style.Font.Name = "Arial"
        Me.TextBox607.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox607.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox607.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox607.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox607.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox607.Value = "= Fields.AV2"
        '
        'TextBox608
        '
        Me.TextBox608.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox608.Name = "TextBox608"
        Me.TextBox608.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox608.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox608.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox608.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox608.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox608.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox608.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox608.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox608.Style.Color = System.Drawing.Color.Black
        Me.TextBox608.Style.Font.Name = "Arial"
        Me.TextBox608.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox608.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox608.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox608.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox608.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox608.TextWrap = False
        Me.TextBox608.Value = "= Fields.FJ3"
        '
        'TextBox609
        '
        Me.TextBox609.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox609.Name = "TextBox609"
        Me.TextBox609.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox609.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox609.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox609.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox609.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox609.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox609.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox609.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox609.Style.Color = System.Drawing.Color.Black
        Me.TextBox609.Style.Font.Name = "Arial"
        Me.TextBox609.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox609.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox609.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox609.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox609.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox609.TextWrap = False
        Me.TextBox609.Value = "= Fields.FI3"
        '
        'TextBox610
        '
        Me.TextBox610.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox610.Name = "TextBox610"
        Me.TextBox610.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox610.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox610.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox610.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox610.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox610.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox610.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox610.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox610.Style.Color = System.Drawing.Color.Black
        Me.TextBox610.Style.Font.Bold = True
        Me.TextBox610.Style.Font.Name = "Arial"
        Me.TextBox610.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox610.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox610.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox610.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox610.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox610.Value = "= Fields.CF3"
        '
        'TextBox611
        '
        Me.TextBox611.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox611.Name = "TextBox611"
        Me.TextBox611.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox611.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox611.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox611.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox611.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox611.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox611.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox611.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox611.Style.Color = System.Drawing.Color.Black
        Me.TextBox611.Style.Font.Bold = True
        Me.TextBox611.Style.Font.Name = "Arial"
        Me.TextBox611.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox611.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox611.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox611.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox611.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox611.Value = "= Fields.CI3"
        '
        'TextBox612
        '
        Me.TextBox612.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox612.Name = "TextBox612"
        Me.TextBox612.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox612.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox612.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox612.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox612.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox612.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox612.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox612.Style.Color = System.Drawing.Color.Black
        Me.TextBox612.Style.Font.Bold = True
        Me.TextBox612.Style.Font.Name = "Arial"
        Me.TextBox612.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox612.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox612.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox612.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox612.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox612.Value = "= Fields.AV3"
        '
        'TextBox613
        '
        Me.TextBox613.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox613.Name = "TextBox613"
        Me.TextBox613.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox613.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox613.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox613.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox613.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox613.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox613.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox613.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox613.Style.Color = System.Drawing.Color.Black
        Me.TextBox613.Style.Font.Name = "Arial"
        Me.TextBox613.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox613.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox613.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox613.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox613.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox613.TextWrap = False
        Me.TextBox613.Value = "= Fields.FJ4"
        '
        'TextBox614
        '
        Me.TextBox614.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox614.Name = "TextBox614"
        Me.TextBox614.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox614.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox614.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox614.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox614.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox614.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox614.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox614.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox614.Style.Color = System.Drawing.Color.Black
        Me.TextBox614.Style.Font.Name = "Arial"
        Me.TextBox614.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox614.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox614.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox614.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox614.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox614.TextWrap = False
        Me.TextBox614.Value = "= Fields.FI4"
        '
        'TextBox615
        '
        Me.TextBox615.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox615.Name = "TextBox615"
        Me.TextBox615.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox615.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox615.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox615.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox615.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox615.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox615.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox615.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox615.Style.Color = System.Drawing.Color.Black
        Me.TextBox615.Style.Font.Bold = True
        Me.TextBox615.Style.Font.Name = "Arial"
        Me.TextBox615.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox615.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox615.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox615.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox615.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox615.Value = "= Fields.CF4"
        '
        'TextBox616
        '
        Me.TextBox616.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox616.Name = "TextBox616"
        Me.TextBox616.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox616.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox616.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox616.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox616.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox616.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox616.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox616.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox616.Style.Color = System.Drawing.Color.Black
        Me.TextBox616.Style.Font.Bold = True
        Me.TextBox616.Style.Font.Name = "Arial"
        Me.TextBox616.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox616.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox616.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox616.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox616.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox616.Value = "= Fields.CI4"
        '
        'TextBox617
        '
        Me.TextBox617.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox617.Name = "TextBox617"
        Me.TextBox617.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox617.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox617.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox617.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox617.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox617.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox617.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox617.Style.Color = System.Drawing.Color.Black
        Me.TextBox617.Style.Font.Bold = True
        Me.TextBox617.Style.Font.Name = "Arial"
        Me.TextBox617.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox617.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox617.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox617.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox617.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox617.Value = "= Fields.AV4"
        '
        'TextBox618
        '
        Me.TextBox618.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox618.Name = "TextBox618"
        Me.TextBox618.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox618.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox618.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox618.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox618.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox618.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox618.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox618.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox618.Style.Color = System.Drawing.Color.Black
        Me.TextBox618.Style.Font.Name = "Arial"
        Me.TextBox618.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox618.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox618.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox618.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox618.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox618.TextWrap = False
        Me.TextBox618.Value = "= Fields.FJ5"
        '
        'TextBox619
        '
        Me.TextBox619.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox619.Name = "TextBox619"
        Me.TextBox619.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox619.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox619.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox619.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox619.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox619.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox619.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox619.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox619.Style.Color = System.Drawing.Color.Black
        Me.TextBox619.Style.Font.Name = "Arial"
        Me.TextBox619.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox619.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox619.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox619.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox619.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox619.TextWrap = False
        Me.TextBox619.Value = "= Fields.FI5"
        '
        'TextBox620
        '
        Me.TextBox620.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox620.Name = "TextBox620"
        Me.TextBox620.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999992847442627R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox620.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox620.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox620.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox620.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox620.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox620.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox620.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox620.Style.Color = System.Drawing.Color.Black
        Me.TextBox620.Style.Font.Bold = True
        Me.TextBox620.Style.Font.Name = "Arial"
        Me.TextBox620.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox620.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox620.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox620.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox620.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox620.Value = "= Fields.CF5"
        '
        'TextBox621
        '
        Me.TextBox621.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox621.Name = "TextBox621"
        Me.TextBox621.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox621.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox621.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox621.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox621.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox621.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox621.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox621.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox621.Style.Color = System.Drawing.Color.Black
        Me.TextBox621.Style.Font.Bold = True
        Me.TextBox621.Style.Font.Name = "Arial"
        Me.TextBox621.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox621.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox621.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox621.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox621.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox621.Value = "= Fields.CI5"
        '
        'TextBox622
        '
        Me.TextBox622.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox622.Name = "TextBox622"
        Me.TextBox622.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox622.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox622.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox622.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox622.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox622.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox622.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox622.Style.Color = System.Drawing.Color.Black
        Me.TextBox622.Style.Font.Bold = True
        Me.TextBox622.Style.Font.Name = "Arial"
        Me.TextBox622.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox622.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox622.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox622.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox622.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox622.Value = "= Fields.AV5"
        '
        'TextBox623
        '
        Me.TextBox623.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox623.Name = "TextBox623"
        Me.TextBox623.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999992847442627R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox623.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox623.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox623.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox623.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox623.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox623.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox623.Style.Color = System.Drawing.Color.Black
        Me.TextBox623.Style.Font.Bold = True
        Me.TextBox623.Style.Font.Name = "Arial"
        Me.TextBox623.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox623.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox623.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox623.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox623.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox623.Value = "= Fields.AV8"
        '
        'TextBox624
        '
        Me.TextBox624.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox624.Name = "TextBox624"
        Me.TextBox624.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox624.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox624.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox624.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox624.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox624.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox624.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox624.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox624.Style.Color = System.Drawing.Color.Black
        Me.TextBox624.Style.Font.Bold = True
        Me.TextBox624.Style.Font.Name = "Arial"
        Me.TextBox624.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox624.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox624.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox624.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox624.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox624.Value = "= Fields.CI8"
        '
        'TextBox625
        '
        Me.TextBox625.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox625.Name = "TextBox625"
        Me.TextBox625.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox625.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox625.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox625.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox625.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox625.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox625.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox625.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox625.Style.Color = System.Drawing.Color.Black
        Me.TextBox625.Style.Font.Bold = True
        Me.TextBox625.Style.Font.Name = "Arial"
        Me.TextBox625.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox625.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox625.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox625.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox625.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox625.Value = "= Fields.CF8"
        '
        'TextBox626
        '
        Me.TextBox626.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox626.Name = "TextBox626"
        Me.TextBox626.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox626.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox626.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox626.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox626.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox626.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox626.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox626.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox626.Style.Color = System.Drawing.Color.Black
        Me.TextBox626.Style.Font.Name = "Arial"
        Me.TextBox626.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox626.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox626.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox626.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox626.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox626.TextWrap = False
        Me.TextBox626.Value = "= Fields.FI8"
        '
        'TextBox627
        '
        Me.TextBox627.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43, FormattingRule44, FormattingRule45, FormattingRule46})
        Me.TextBox627.Name = "TextBox627"
        Me.TextBox627.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R))
        Me.TextBox627.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox627.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox627.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox627.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox627.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox627.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox627.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox627.Style.Color = System.Drawing.Color.Black
        Me.TextBox627.Style.Font.Name = "Arial"
        Me.TextBox627.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox627.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox627.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox627.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox627.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox627.TextWrap = False
        Me.TextBox627.Value = "= Fields.FJ8"
        '
        'TextBox121
        '
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.2999992072582245R), Telerik.Reporting.Drawing.Unit.Cm(0.49999940395355225R))
        Me.TextBox121.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox121.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox121.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox121.Style.Color = System.Drawing.Color.Black
        Me.TextBox121.Style.Font.Name = "Arial"
        Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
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
        'Group41
        '
        Group41.GroupFooter = Me.grpFooterFinalSemAlineas
        Group41.GroupHeader = Me.grpHeaderFinalSemAlineas
        Group41.Name = "group41"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group41})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.grpHeaderFinalSemAlineas, Me.grpFooterFinalSemAlineas})
        Me.Name = "RelatorioS003EX"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(28.669990539550781R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
