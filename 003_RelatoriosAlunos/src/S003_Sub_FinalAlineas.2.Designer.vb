Namespace Relatorios.Alunos
Partial Public Class S003_Sub_FinalAlineas
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart2()
        Me.TextBox297.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox297.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox297.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox297.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox297.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox297.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox297.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox297.Style.Color = System.Drawing.Color.Navy
        Me.TextBox297.Style.Font.Name = "Arial"
        Me.TextBox297.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox297.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox297.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox297.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox297.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox297.Value = "FJ"
        '
        'TextBox298
        '
        Me.TextBox298.Name = "TextBox298"
        Me.TextBox298.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox298.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox298.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox298.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox298.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox298.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox298.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox298.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox298.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox298.Style.Color = System.Drawing.Color.Navy
        Me.TextBox298.Style.Font.Name = "Arial"
        Me.TextBox298.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox298.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox298.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox298.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox298.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox298.Value = "FI"
        '
        'TextBox299
        '
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox299.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox299.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox299.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox299.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox299.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox299.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox299.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox299.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox299.Style.Color = System.Drawing.Color.Navy
        Me.TextBox299.Style.Font.Bold = True
        Me.TextBox299.Style.Font.Name = "Arial"
        Me.TextBox299.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox299.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox299.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox299.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox299.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox299.Value = "CF"
        '
        'TextBox300
        '
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox300.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox300.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox300.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox300.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox300.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox300.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox300.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox300.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox300.Style.Color = System.Drawing.Color.Navy
        Me.TextBox300.Style.Font.Bold = True
        Me.TextBox300.Style.Font.Name = "Arial"
        Me.TextBox300.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox300.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox300.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox300.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox300.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox300.Value = "CIF"
        '
        'TextBox301
        '
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox301.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox301.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox301.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox301.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox301.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox301.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox301.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox301.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox301.Style.Color = System.Drawing.Color.Navy
        Me.TextBox301.Style.Font.Bold = True
        Me.TextBox301.Style.Font.Name = "Arial"
        Me.TextBox301.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox301.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox301.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox301.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox301.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox301.Value = "AV"
        '
        'TextBox302
        '
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox302.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox302.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox302.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox302.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox302.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox302.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox302.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox302.Style.Color = System.Drawing.Color.Navy
        Me.TextBox302.Style.Font.Name = "Arial"
        Me.TextBox302.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox302.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox302.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox302.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox302.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox302.Value = "AL"
        '
        'TextBox303
        '
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox303.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox303.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox303.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox303.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox303.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox303.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox303.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox303.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox303.Style.Color = System.Drawing.Color.Navy
        Me.TextBox303.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox303.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox303.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox303.Value = "= Fields.Disc3"
        '
        'TextBox304
        '
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox304.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox304.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox304.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox304.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox304.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox304.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox304.Style.Color = System.Drawing.Color.Navy
        Me.TextBox304.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox304.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox304.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox304.Value = "= Fields.TipoFormacao3"
        '
        'TextBox305
        '
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox305.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox305.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox305.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox305.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox305.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox305.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox305.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox305.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox305.Style.Color = System.Drawing.Color.Navy
        Me.TextBox305.Style.Font.Name = "Arial"
        Me.TextBox305.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox305.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox305.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox305.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox305.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox305.Value = "FJ"
        '
        'TextBox306
        '
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox306.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox306.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox306.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox306.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox306.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox306.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox306.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox306.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox306.Style.Color = System.Drawing.Color.Navy
        Me.TextBox306.Style.Font.Name = "Arial"
        Me.TextBox306.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox306.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox306.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox306.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox306.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox306.Value = "FI"
        '
        'TextBox307
        '
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox307.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox307.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox307.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox307.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox307.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox307.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox307.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox307.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox307.Style.Color = System.Drawing.Color.Navy
        Me.TextBox307.Style.Font.Bold = True
        Me.TextBox307.Style.Font.Name = "Arial"
        Me.TextBox307.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox307.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox307.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox307.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox307.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox307.Value = "CF"
        '
        'TextBox308
        '
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox308.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox308.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox308.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox308.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox308.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox308.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox308.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox308.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox308.Style.Color = System.Drawing.Color.Navy
        Me.TextBox308.Style.Font.Bold = True
        Me.TextBox308.Style.Font.Name = "Arial"
        Me.TextBox308.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox308.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox308.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox308.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox308.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox308.Value = "CIF"
        '
        'TextBox309
        '
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox309.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox309.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox309.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox309.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox309.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox309.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox309.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox309.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox309.Style.Color = System.Drawing.Color.Navy
        Me.TextBox309.Style.Font.Bold = True
        Me.TextBox309.Style.Font.Name = "Arial"
        Me.TextBox309.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox309.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox309.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox309.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox309.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox309.Value = "AV"
        '
        'TextBox310
        '
        Me.TextBox310.Name = "TextBox310"
        Me.TextBox310.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox310.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox310.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox310.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox310.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox310.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox310.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox310.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox310.Style.Color = System.Drawing.Color.Navy
        Me.TextBox310.Style.Font.Name = "Arial"
        Me.TextBox310.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox310.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox310.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox310.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox310.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox310.Value = "AL"
        '
        'TextBox311
        '
        Me.TextBox311.Name = "TextBox311"
        Me.TextBox311.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox311.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox311.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox311.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox311.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox311.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox311.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox311.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox311.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox311.Style.Color = System.Drawing.Color.Navy
        Me.TextBox311.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox311.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox311.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox311.Value = "= Fields.Disc4"
        '
        'TextBox312
        '
        Me.TextBox312.Name = "TextBox312"
        Me.TextBox312.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox312.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox312.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox312.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox312.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox312.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox312.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox312.Style.Color = System.Drawing.Color.Navy
        Me.TextBox312.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox312.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox312.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox312.Value = "= Fields.TipoFormacao4"
        '
        'TextBox313
        '
        Me.TextBox313.Name = "TextBox313"
        Me.TextBox313.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox313.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox313.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox313.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox313.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox313.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox313.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox313.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox313.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox313.Style.Color = System.Drawing.Color.Navy
        Me.TextBox313.Style.Font.Name = "Arial"
        Me.TextBox313.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox313.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox313.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox313.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox313.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox313.Value = "FJ"
        '
        'TextBox314
        '
        Me.TextBox314.Name = "TextBox314"
        Me.TextBox314.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox314.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox314.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox314.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox314.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox314.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox314.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox314.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox314.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox314.Style.Color = System.Drawing.Color.Navy
        Me.TextBox314.Style.Font.Name = "Arial"
        Me.TextBox314.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox314.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox314.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox314.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox314.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox314.Value = "FI"
        '
        'TextBox315
        '
        Me.TextBox315.Name = "TextBox315"
        Me.TextBox315.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox315.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox315.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox315.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox315.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox315.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox315.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox315.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox315.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox315.Style.Color = System.Drawing.Color.Navy
        Me.TextBox315.Style.Font.Bold = True
        Me.TextBox315.Style.Font.Name = "Arial"
        Me.TextBox315.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox315.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox315.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox315.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox315.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox315.Value = "CF"
        '
        'TextBox316
        '
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox316.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox316.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox316.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox316.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox316.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox316.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox316.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox316.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox316.Style.Color = System.Drawing.Color.Navy
        Me.TextBox316.Style.Font.Bold = True
        Me.TextBox316.Style.Font.Name = "Arial"
        Me.TextBox316.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox316.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox316.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox316.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox316.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox316.Value = "CIF"
        '
        'TextBox317
        '
        Me.TextBox317.Name = "TextBox317"
        Me.TextBox317.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox317.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox317.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox317.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox317.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox317.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox317.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox317.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox317.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox317.Style.Color = System.Drawing.Color.Navy
        Me.TextBox317.Style.Font.Bold = True
        Me.TextBox317.Style.Font.Name = "Arial"
        Me.TextBox317.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox317.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox317.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox317.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox317.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox317.Value = "AV"
        '
        'TextBox318
        '
        Me.TextBox318.Name = "TextBox318"
        Me.TextBox318.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox318.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox318.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox318.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox318.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox318.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox318.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox318.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox318.Style.Color = System.Drawing.Color.Navy
        Me.TextBox318.Style.Font.Name = "Arial"
        Me.TextBox318.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox318.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox318.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox318.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox318.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox318.Value = "AL"
        '
        'TextBox319
        '
        Me.TextBox319.Name = "TextBox319"
        Me.TextBox319.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox319.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox319.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox319.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox319.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox319.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox319.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox319.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox319.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox319.Style.Color = System.Drawing.Color.Navy
        Me.TextBox319.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox319.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox319.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox319.Value = "= Fields.Disc5"
        '
        'TextBox320
        '
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox320.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox320.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox320.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox320.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox320.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox320.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox320.Style.Color = System.Drawing.Color.Navy
        Me.TextBox320.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox320.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox320.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox320.Value = "= Fields.TipoFormacao5"
        '
        'TextBox321
        '
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox321.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox321.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox321.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox321.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox321.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox321.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox321.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox321.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox321.Style.Color = System.Drawing.Color.Navy
        Me.TextBox321.Style.Font.Name = "Arial"
        Me.TextBox321.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox321.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox321.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox321.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox321.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox321.Value = "FJ"
        '
        'TextBox322
        '
        Me.TextBox322.Name = "TextBox322"
        Me.TextBox322.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox322.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox322.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox322.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox322.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox322.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox322.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox322.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox322.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox322.Style.Color = System.Drawing.Color.Navy
        Me.TextBox322.Style.Font.Name = "Arial"
        Me.TextBox322.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox322.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox322.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox322.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox322.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox322.Value = "FI"
        '
        'TextBox323
        '
        Me.TextBox323.Name = "TextBox323"
        Me.TextBox323.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox323.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox323.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox323.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox323.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox323.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox323.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox323.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox323.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox323.Style.Color = System.Drawing.Color.Navy
        Me.TextBox323.Style.Font.Bold = True
        Me.TextBox323.Style.Font.Name = "Arial"
        Me.TextBox323.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox323.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox323.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox323.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox323.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox323.Value = "CF"
        '
        'TextBox324
        '
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox324.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox324.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox324.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox324.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox324.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox324.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox324.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox324.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox324.Style.Color = System.Drawing.Color.Navy
        Me.TextBox324.Style.Font.Bold = True
        Me.TextBox324.Style.Font.Name = "Arial"
        Me.TextBox324.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
    End Sub

End Class
End Namespace
