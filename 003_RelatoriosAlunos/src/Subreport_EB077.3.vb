Namespace Relatorios.Alunos
Partial Class Subreport_EB077
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart8()
        '
        'TextBox245
        '
        Me.TextBox245.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox245.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox245.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox245.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox245.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox245.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox245.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox245.Style.Color = System.Drawing.Color.Black
        Me.TextBox245.Style.Font.Bold = False
        Me.TextBox245.Style.Font.Name = "Arial"
        Me.TextBox245.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox245.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox245.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox245.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox245.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox245.Value = "= Fields.FJ19"
        '
        'TextBox246
        '
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox246.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox246.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox246.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox246.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox246.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox246.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox246.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox246.Style.Color = System.Drawing.Color.Black
        Me.TextBox246.Style.Font.Bold = False
        Me.TextBox246.Style.Font.Name = "Arial"
        Me.TextBox246.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox246.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox246.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox246.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox246.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox246.Value = "= Fields.FI19"
        '
        'TextBox247
        '
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox247.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox247.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox247.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox247.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox247.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox247.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox247.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox247.Style.Color = System.Drawing.Color.Black
        Me.TextBox247.Style.Font.Bold = False
        Me.TextBox247.Style.Font.Name = "Arial"
        Me.TextBox247.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox247.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox247.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox247.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox247.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox247.Value = "= Fields.FM19"
        '
        'TextBox256
        '
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox256.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox256.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox256.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox256.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox256.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox256.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox256.Style.Color = System.Drawing.Color.Black
        Me.TextBox256.Style.Font.Bold = False
        Me.TextBox256.Style.Font.Name = "Arial"
        Me.TextBox256.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox256.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox256.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox256.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox256.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox256.Value = "= Fields.FD19"
        '
        'TextBox257
        '
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox257.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox257.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox257.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox257.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox257.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox257.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox257.Style.Color = System.Drawing.Color.Black
        Me.TextBox257.Style.Font.Bold = False
        Me.TextBox257.Style.Font.Name = "Arial"
        Me.TextBox257.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox257.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox257.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox257.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox257.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox257.Value = "= Fields.FJ20"
        '
        'TextBox258
        '
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000006794929504R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox258.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox258.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox258.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox258.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox258.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox258.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox258.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox258.Style.Color = System.Drawing.Color.Black
        Me.TextBox258.Style.Font.Bold = False
        Me.TextBox258.Style.Font.Name = "Arial"
        Me.TextBox258.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox258.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox258.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox258.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox258.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox258.Value = "= Fields.FI20"
        '
        'TextBox259
        '
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000006794929504R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox259.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox259.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox259.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox259.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox259.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox259.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox259.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox259.Style.Color = System.Drawing.Color.Black
        Me.TextBox259.Style.Font.Bold = False
        Me.TextBox259.Style.Font.Name = "Arial"
        Me.TextBox259.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox259.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox259.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox259.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox259.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox259.Value = "= Fields.FM20"
        '
        'TextBox260
        '
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox260.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox260.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox260.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox260.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox260.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox260.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox260.Style.Color = System.Drawing.Color.Black
        Me.TextBox260.Style.Font.Bold = False
        Me.TextBox260.Style.Font.Name = "Arial"
        Me.TextBox260.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox260.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox260.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox260.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox260.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox260.Value = "= Fields.FD20"
        '
        'TextBox273
        '
        Me.TextBox273.Name = "TextBox273"
        Me.TextBox273.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox273.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox273.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox273.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox273.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox273.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox273.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox273.Style.Font.Name = "Arial"
        Me.TextBox273.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox273.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox273.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox273.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox273.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox273.StyleName = ""
        Me.TextBox273.Value = "=Fields.TPC15"
        '
        'TextBox274
        '
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox274.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox274.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox274.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox274.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox274.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox274.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox274.Style.Font.Name = "Arial"
        Me.TextBox274.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox274.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox274.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox274.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox274.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox274.StyleName = ""
        Me.TextBox274.Value = "=Fields.TPC16"
        '
        'TextBox275
        '
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox275.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox275.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox275.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox275.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox275.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox275.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox275.Style.Font.Name = "Arial"
        Me.TextBox275.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox275.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox275.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox275.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox275.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox275.StyleName = ""
        Me.TextBox275.Value = "=Fields.TPC17"
        '
        'TextBox276
        '
        Me.TextBox276.Name = "TextBox276"
        Me.TextBox276.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox276.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox276.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox276.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox276.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox276.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox276.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox276.Style.Font.Name = "Arial"
        Me.TextBox276.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox276.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox276.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox276.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox276.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox276.StyleName = ""
        Me.TextBox276.Value = "=Fields.TPC18"
        '
        'TextBox277
        '
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox277.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox277.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox277.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox277.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox277.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox277.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox277.Style.Font.Name = "Arial"
        Me.TextBox277.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox277.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox277.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox277.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox277.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox277.StyleName = ""
        Me.TextBox277.Value = "=Fields.TPC19"
        '
        'TextBox278
        '
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox278.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox278.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox278.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox278.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox278.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox278.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox278.Style.Font.Name = "Arial"
        Me.TextBox278.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox278.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox278.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox278.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox278.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox278.StyleName = ""
        Me.TextBox278.Value = "=Fields.TPC20"
        '
        'TextBox102
        '
        Me.TextBox102.KeepTogether = False
        Me.TextBox102.Multiline = False
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox102.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox102.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox102.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox102.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox102.Style.Color = System.Drawing.Color.Black
        Me.TextBox102.Style.Font.Bold = False
        Me.TextBox102.Style.Font.Name = "Arial"
        Me.TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox102.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox102.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox102.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox102.Value = "= Fields.FP15"
        '
        'TextBox104
        '
        Me.TextBox104.KeepTogether = False
        Me.TextBox104.Multiline = False
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox104.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox104.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox104.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox104.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox104.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox104.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox104.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox104.Style.Color = System.Drawing.Color.Black
        Me.TextBox104.Style.Font.Bold = False
        Me.TextBox104.Style.Font.Name = "Arial"
        Me.TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox104.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox104.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox104.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox104.Value = "= Fields.FP16"
        '
        'TextBox141
        '
        Me.TextBox141.KeepTogether = False
        Me.TextBox141.Multiline = False
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox141.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox141.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox141.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox141.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox141.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox141.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox141.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox141.Style.Color = System.Drawing.Color.Black
        Me.TextBox141.Style.Font.Bold = False
        Me.TextBox141.Style.Font.Name = "Arial"
        Me.TextBox141.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox141.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox141.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox141.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox141.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox141.Value = "= Fields.FP17"
        '
        'TextBox155
        '
        Me.TextBox155.KeepTogether = False
        Me.TextBox155.Multiline = False
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox155.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox155.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox155.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox155.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox155.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox155.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox155.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox155.Style.Color = System.Drawing.Color.Black
        Me.TextBox155.Style.Font.Bold = False
        Me.TextBox155.Style.Font.Name = "Arial"
        Me.TextBox155.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox155.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox155.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox155.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox155.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox155.Value = "= Fields.FP18"
        '
        'TextBox157
        '
        Me.TextBox157.KeepTogether = False
        Me.TextBox157.Multiline = False
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox157.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox157.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox157.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox157.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox157.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox157.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox157.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox157.Style.Color = System.Drawing.Color.Black
        Me.TextBox157.Style.Font.Bold = False
        Me.TextBox157.Style.Font.Name = "Arial"
        Me.TextBox157.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox157.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox157.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox157.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox157.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox157.Value = "= Fields.FP19"
        '
        'TextBox159
        '
        Me.TextBox159.KeepTogether = False
        Me.TextBox159.Multiline = False
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox159.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox159.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox159.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox159.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox159.Style.Color = System.Drawing.Color.Black
        Me.TextBox159.Style.Font.Bold = False
        Me.TextBox159.Style.Font.Name = "Arial"
        Me.TextBox159.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox159.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox159.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox159.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox159.Value = "= Fields.FP20"
        '
        'TextBox161
        '
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox161.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox161.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox161.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox161.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox161.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox161.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox161.Style.Color = System.Drawing.Color.Black
        Me.TextBox161.Style.Font.Bold = False
        Me.TextBox161.Style.Font.Name = "Arial"
        Me.TextBox161.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox161.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox161.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox161.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox161.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox161.Value = "= Fields.FJ21"
        '
        'TextBox169
        '
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000006794929504R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox169.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox169.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox169.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox169.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox169.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox169.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox169.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox169.Style.Color = System.Drawing.Color.Black
        Me.TextBox169.Style.Font.Bold = False
        Me.TextBox169.Style.Font.Name = "Arial"
        Me.TextBox169.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox169.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox169.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox169.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.Value = "= Fields.FI21"
        '
        'TextBox185
        '
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000006794929504R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox185.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox185.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox185.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox185.Style.Color = System.Drawing.Color.Black
        Me.TextBox185.Style.Font.Bold = False
        Me.TextBox185.Style.Font.Name = "Arial"
        Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox185.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox185.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox185.Value = "= Fields.FM21"
        '
        'TextBox190
        '
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox190.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox190.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox190.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox190.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox190.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox190.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox190.Style.Color = System.Drawing.Color.Black
        Me.TextBox190.Style.Font.Bold = False
        Me.TextBox190.Style.Font.Name = "Arial"
        Me.TextBox190.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox190.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox190.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox190.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox190.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox190.Value = "= Fields.FD21"
        '
        'TextBox191
        '
        Me.TextBox191.KeepTogether = False
        Me.TextBox191.Multiline = False
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox191.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox191.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox191.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox191.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox191.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox191.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox191.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox191.Style.Color = System.Drawing.Color.Black
        Me.TextBox191.Style.Font.Bold = False
        Me.TextBox191.Style.Font.Name = "Arial"
        Me.TextBox191.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox191.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox191.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox191.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox191.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox191.Value = "= Fields.FP21"
        '
        'TextBox163
        '
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox163.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox163.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox163.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox163.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.Font.Name = "Arial"
        Me.TextBox163.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox163.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox163.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox163.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox163.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox163.StyleName = ""
        Me.TextBox163.Value = "=Fields.TPC21"
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.3001000881195068R)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.GroupHeaderSection1.KeepTogether = False
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.GroupHeaderSection1.PageBreak = Telerik.Reporting.PageBreak.None
        Me.GroupHeaderSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.GroupHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.DataSource"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0000007152557373R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.109999179840088R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597046375274658R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597046375274658R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4597046375274658R)))
    End Sub
End Class
End Namespace
