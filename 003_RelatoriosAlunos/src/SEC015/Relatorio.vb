Namespace Relatorios.Alunos.SEC015
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart7()
        '
        'TextBox575
        '
        Me.TextBox575.Style.Font.Name = "Arial"
        Me.TextBox575.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox575.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox575.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox575.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox575.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox575.Value = "CI"
        '
        'TextBox576
        '
        Me.TextBox576.Name = "TextBox576"
        Me.TextBox576.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox576.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox576.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox576.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox576.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox576.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox576.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox576.Style.Color = System.Drawing.Color.Navy
        Me.TextBox576.Style.Font.Name = "Arial"
        Me.TextBox576.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox576.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox576.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox576.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox576.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox576.Value = "AV"
        '
        'TextBox577
        '
        Me.TextBox577.Name = "TextBox577"
        Me.TextBox577.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox577.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox577.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox577.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox577.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox577.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox577.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox577.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox577.Style.Color = System.Drawing.Color.Navy
        Me.TextBox577.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox577.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox577.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox577.Value = "= Fields.Disc14"
        '
        'TextBox578
        '
        Me.TextBox578.Name = "TextBox578"
        Me.TextBox578.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox578.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox578.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox578.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox578.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox578.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox578.Style.Color = System.Drawing.Color.Navy
        Me.TextBox578.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox578.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox578.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox578.Value = "= Fields.TipoFormacao14"
        '
        'TextBox579
        '
        Me.TextBox579.Name = "TextBox579"
        Me.TextBox579.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox579.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox579.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox579.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox579.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox579.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox579.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox579.Style.Color = System.Drawing.Color.Navy
        Me.TextBox579.Style.Font.Name = "Arial"
        Me.TextBox579.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox579.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox579.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox579.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox579.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox579.Value = "FJ"
        '
        'TextBox580
        '
        Me.TextBox580.Name = "TextBox580"
        Me.TextBox580.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox580.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox580.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox580.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox580.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox580.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox580.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox580.Style.Color = System.Drawing.Color.Navy
        Me.TextBox580.Style.Font.Name = "Arial"
        Me.TextBox580.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox580.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox580.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox580.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox580.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox580.Value = "FI"
        '
        'TextBox581
        '
        Me.TextBox581.Name = "TextBox581"
        Me.TextBox581.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox581.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox581.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox581.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox581.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox581.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox581.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox581.Style.Color = System.Drawing.Color.Navy
        Me.TextBox581.Style.Font.Name = "Arial"
        Me.TextBox581.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox581.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox581.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox581.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox581.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox581.Value = "CF"
        '
        'TextBox582
        '
        Me.TextBox582.Name = "TextBox582"
        Me.TextBox582.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox582.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox582.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox582.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox582.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox582.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox582.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox582.Style.Color = System.Drawing.Color.Navy
        Me.TextBox582.Style.Font.Name = "Arial"
        Me.TextBox582.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox582.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox582.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox582.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox582.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox582.Value = "CI"
        '
        'TextBox583
        '
        Me.TextBox583.Name = "TextBox583"
        Me.TextBox583.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox583.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox583.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox583.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox583.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox583.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox583.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox583.Style.Color = System.Drawing.Color.Navy
        Me.TextBox583.Style.Font.Name = "Arial"
        Me.TextBox583.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox583.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox583.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox583.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox583.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox583.Value = "AV"
        '
        'TextBox584
        '
        Me.TextBox584.Name = "TextBox584"
        Me.TextBox584.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox584.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox584.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox584.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox584.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox584.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox584.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox584.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox584.Style.Color = System.Drawing.Color.Navy
        Me.TextBox584.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox584.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox584.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox584.Value = "= Fields.Disc15"
        '
        'TextBox585
        '
        Me.TextBox585.Name = "TextBox585"
        Me.TextBox585.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox585.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox585.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox585.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox585.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox585.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox585.Style.Color = System.Drawing.Color.Navy
        Me.TextBox585.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox585.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox585.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox585.Value = "= Fields.TipoFormacao15"
        '
        'TextBox586
        '
        Me.TextBox586.Name = "TextBox586"
        Me.TextBox586.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox586.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox586.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox586.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox586.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox586.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox586.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox586.Style.Color = System.Drawing.Color.Navy
        Me.TextBox586.Style.Font.Name = "Arial"
        Me.TextBox586.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox586.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox586.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox586.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox586.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox586.Value = "FJ"
        '
        'TextBox587
        '
        Me.TextBox587.Name = "TextBox587"
        Me.TextBox587.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox587.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox587.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox587.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox587.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox587.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox587.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox587.Style.Color = System.Drawing.Color.Navy
        Me.TextBox587.Style.Font.Name = "Arial"
        Me.TextBox587.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox587.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox587.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox587.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox587.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox587.Value = "FI"
        '
        'TextBox588
        '
        Me.TextBox588.Name = "TextBox588"
        Me.TextBox588.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox588.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox588.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox588.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox588.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox588.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox588.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox588.Style.Color = System.Drawing.Color.Navy
        Me.TextBox588.Style.Font.Name = "Arial"
        Me.TextBox588.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox588.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox588.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox588.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox588.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox588.Value = "CF"
        '
        'TextBox589
        '
        Me.TextBox589.Name = "TextBox589"
        Me.TextBox589.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox589.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox589.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox589.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox589.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox589.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox589.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox589.Style.Color = System.Drawing.Color.Navy
        Me.TextBox589.Style.Font.Name = "Arial"
        Me.TextBox589.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox589.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox589.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox589.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox589.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox589.Value = "CI"
        '
        'TextBox590
        '
        Me.TextBox590.Name = "TextBox590"
        Me.TextBox590.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox590.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox590.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox590.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox590.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox590.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox590.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox590.Style.Color = System.Drawing.Color.Navy
        Me.TextBox590.Style.Font.Name = "Arial"
        Me.TextBox590.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox590.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox590.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox590.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox590.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox590.Value = "AV"
        '
        'TextBox591
        '
        Me.TextBox591.Name = "TextBox591"
        Me.TextBox591.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox591.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox591.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox591.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox591.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox591.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox591.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox591.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox591.Style.Color = System.Drawing.Color.Navy
        Me.TextBox591.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox591.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox591.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox591.Value = "= Fields.Disc16"
        '
        'TextBox592
        '
        Me.TextBox592.Name = "TextBox592"
        Me.TextBox592.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox592.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox592.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox592.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox592.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox592.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox592.Style.Color = System.Drawing.Color.Navy
        Me.TextBox592.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox592.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox592.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox592.Value = "= Fields.TipoFormacao16"
        '
        'TextBox593
        '
        Me.TextBox593.Name = "TextBox593"
        Me.TextBox593.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox593.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox593.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox593.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox593.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox593.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox593.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox593.Style.Color = System.Drawing.Color.Navy
        Me.TextBox593.Style.Font.Name = "Arial"
        Me.TextBox593.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox593.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox593.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox593.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox593.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox593.Value = "FJ"
        '
        'TextBox594
        '
        Me.TextBox594.Name = "TextBox594"
        Me.TextBox594.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox594.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox594.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox594.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox594.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox594.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox594.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox594.Style.Color = System.Drawing.Color.Navy
        Me.TextBox594.Style.Font.Name = "Arial"
        Me.TextBox594.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox594.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox594.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox594.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox594.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox594.Value = "FI"
        '
        'TextBox595
        '
        Me.TextBox595.Name = "TextBox595"
        Me.TextBox595.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox595.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox595.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox595.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox595.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox595.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox595.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox595.Style.Color = System.Drawing.Color.Navy
        Me.TextBox595.Style.Font.Name = "Arial"
        Me.TextBox595.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox595.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox595.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox595.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox595.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox595.Value = "CF"
        '
        'TextBox596
        '
        Me.TextBox596.Name = "TextBox596"
        Me.TextBox596.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox596.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox596.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox596.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox596.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox596.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox596.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox596.Style.Color = System.Drawing.Color.Navy
        Me.TextBox596.Style.Font.Name = "Arial"
        Me.TextBox596.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox596.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox596.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox596.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox596.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox596.Value = "CI"
        '
        'TextBox597
        '
        Me.TextBox597.Name = "TextBox597"
        Me.TextBox597.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox597.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox597.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox597.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox597.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox597.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox597.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox597.Style.Color = System.Drawing.Color.Navy
        Me.TextBox597.Style.Font.Name = "Arial"
        Me.TextBox597.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox597.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox597.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox597.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox597.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox597.Value = "AV"
        '
        'TextBox598
        '
        Me.TextBox598.Name = "TextBox598"
        Me.TextBox598.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox598.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox598.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox598.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox598.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox598.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox598.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox598.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox598.Style.Color = System.Drawing.Color.Navy
        Me.TextBox598.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox598.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox598.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox598.Value = "= Fields.Disc17"
        '
        'TextBox599
        '
        Me.TextBox599.Name = "TextBox599"
        Me.TextBox599.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox599.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox599.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox599.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox599.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox599.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox599.Style.Color = System.Drawing.Color.Navy
        Me.TextBox599.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox599.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox599.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox599.Value = "= Fields.TipoFormacao17"
        '
        'TextBox600
        '
        Me.TextBox600.Name = "TextBox600"
        Me.TextBox600.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox600.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox600.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox600.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox600.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox600.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox600.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox600.Style.Color = System.Drawing.Color.Navy
        Me.TextBox600.Style.Font.Name = "Arial"
        Me.TextBox600.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox600.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox600.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox600.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox600.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox600.Value = "FJ"
        '
        'TextBox601
        '
        Me.TextBox601.Name = "TextBox601"
        Me.TextBox601.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox601.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox601.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox601.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox601.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox601.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox601.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox601.Style.Color = System.Drawing.Color.Navy
        Me.TextBox601.Style.Font.Name = "Arial"
        Me.TextBox601.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox601.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox601.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox601.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox601.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox601.Value = "FI"
        '
        'TextBox602
        '
        Me.TextBox602.Name = "TextBox602"
        Me.TextBox602.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox602.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox602.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox602.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox602.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox602.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox602.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox602.Style.Color = System.Drawing.Color.Navy
        Me.TextBox602.Style.Font.Name = "Arial"
        Me.TextBox602.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox602.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox602.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox602.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox602.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox602.Value = "CF"
        '
        'TextBox603
        '
        Me.TextBox603.Name = "TextBox603"
        Me.TextBox603.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox603.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox603.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox603.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox603.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox603.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox603.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox603.Style.Color = System.Drawing.Color.Navy
        Me.TextBox603.Style.Font.Name = "Arial"
        Me.TextBox603.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox603.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox603.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox603.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox603.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox603.Value = "CI"
        '
        'TextBox604
        '
        Me.TextBox604.Name = "TextBox604"
        Me.TextBox604.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox604.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox604.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox604.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox604.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox604.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox604.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox604.Style.Color = System.Drawing.Color.Navy
        Me.TextBox604.Style.Font.Name = "Arial"
        Me.TextBox604.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox604.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox604.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox604.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox604.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox604.Value = "AV"
        '
        'TextBox605
        '
        Me.TextBox605.Name = "TextBox605"
        Me.TextBox605.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox605.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox605.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox605.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox605.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox605.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox605.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox605.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox605.Style.Color = System.Drawing.Color.Navy
        Me.TextBox605.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox605.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox605.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox605.Value = "= Fields.Disc18"
        '
        'TextBox606
        '
        Me.TextBox606.Name = "TextBox606"
        Me.TextBox606.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox606.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox606.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox606.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox606.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox606.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox606.Style.Color = System.Drawing.Color.Navy
        Me.TextBox606.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox606.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox606.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox606.Value = "= Fields.TipoFormacao18"
        '
        'TextBox607
        '
        Me.TextBox607.Angle = 270.0R
        Me.TextBox607.Name = "TextBox607"
        Me.TextBox607.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox607.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox607.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox607.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox607.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox607.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox607.Style.Color = System.Drawing.Color.Navy
        Me.TextBox607.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)

    End Sub
End Class
End Namespace
