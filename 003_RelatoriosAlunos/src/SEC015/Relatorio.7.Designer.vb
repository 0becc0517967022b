Namespace Relatorios.Alunos.SEC015
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    #Region "Component Designer generated code"

    Private Sub InitializeComponentPart9()
        '
        'TextBox454
        '
        Me.TextBox454.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox454.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox454.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox454.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox454.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox454.Value = "FJ"
        '
        'TextBox455
        '
        Me.TextBox455.Name = "TextBox455"
        Me.TextBox455.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox455.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox455.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox455.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox455.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox455.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox455.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox455.Style.Color = System.Drawing.Color.Navy
        Me.TextBox455.Style.Font.Name = "Arial"
        Me.TextBox455.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox455.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox455.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox455.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox455.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox455.Value = "FI"
        '
        'TextBox456
        '
        Me.TextBox456.Name = "TextBox456"
        Me.TextBox456.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox456.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox456.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox456.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox456.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox456.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox456.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox456.Style.Color = System.Drawing.Color.Navy
        Me.TextBox456.Style.Font.Name = "Arial"
        Me.TextBox456.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox456.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox456.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox456.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox456.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox456.Value = "CF"
        '
        'TextBox457
        '
        Me.TextBox457.Name = "TextBox457"
        Me.TextBox457.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox457.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox457.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox457.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox457.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox457.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox457.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox457.Style.Color = System.Drawing.Color.Navy
        Me.TextBox457.Style.Font.Name = "Arial"
        Me.TextBox457.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox457.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox457.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox457.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox457.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox457.Value = "CI"
        '
        'TextBox458
        '
        Me.TextBox458.Name = "TextBox458"
        Me.TextBox458.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox458.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox458.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox458.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox458.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox458.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox458.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox458.Style.Color = System.Drawing.Color.Navy
        Me.TextBox458.Style.Font.Name = "Arial"
        Me.TextBox458.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox458.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox458.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox458.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox458.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox458.Value = "AV"
        '
        'TextBox459
        '
        Me.TextBox459.Name = "TextBox459"
        Me.TextBox459.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox459.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox459.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox459.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox459.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox459.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox459.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox459.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox459.Style.Color = System.Drawing.Color.Navy
        Me.TextBox459.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox459.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox459.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox459.Value = "= Fields.Disc14"
        '
        'TextBox460
        '
        Me.TextBox460.Name = "TextBox460"
        Me.TextBox460.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox460.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox460.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox460.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox460.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox460.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox460.Style.Color = System.Drawing.Color.Navy
        Me.TextBox460.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox460.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox460.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox460.Value = "= Fields.TipoFormacao14"
        '
        'TextBox461
        '
        Me.TextBox461.Name = "TextBox461"
        Me.TextBox461.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox461.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox461.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox461.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox461.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox461.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox461.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox461.Style.Color = System.Drawing.Color.Navy
        Me.TextBox461.Style.Font.Name = "Arial"
        Me.TextBox461.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox461.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox461.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox461.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox461.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox461.Value = "FJ"
        '
        'TextBox462
        '
        Me.TextBox462.Name = "TextBox462"
        Me.TextBox462.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox462.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox462.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox462.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox462.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox462.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox462.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox462.Style.Color = System.Drawing.Color.Navy
        Me.TextBox462.Style.Font.Name = "Arial"
        Me.TextBox462.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox462.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox462.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox462.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox462.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox462.Value = "FI"
        '
        'TextBox463
        '
        Me.TextBox463.Name = "TextBox463"
        Me.TextBox463.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox463.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox463.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox463.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox463.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox463.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox463.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox463.Style.Color = System.Drawing.Color.Navy
        Me.TextBox463.Style.Font.Name = "Arial"
        Me.TextBox463.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox463.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox463.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox463.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox463.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox463.Value = "CF"
        '
        'TextBox464
        '
        Me.TextBox464.Name = "TextBox464"
        Me.TextBox464.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox464.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox464.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox464.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox464.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox464.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox464.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox464.Style.Color = System.Drawing.Color.Navy
        Me.TextBox464.Style.Font.Name = "Arial"
        Me.TextBox464.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox464.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox464.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox464.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox464.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox464.Value = "CI"
        '
        'TextBox465
        '
        Me.TextBox465.Name = "TextBox465"
        Me.TextBox465.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox465.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox465.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox465.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox465.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox465.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox465.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox465.Style.Color = System.Drawing.Color.Navy
        Me.TextBox465.Style.Font.Name = "Arial"
        Me.TextBox465.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox465.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox465.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox465.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox465.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox465.Value = "AV"
        '
        'TextBox466
        '
        Me.TextBox466.Name = "TextBox466"
        Me.TextBox466.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox466.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox466.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox466.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox466.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox466.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox466.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox466.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox466.Style.Color = System.Drawing.Color.Navy
        Me.TextBox466.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox466.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox466.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox466.Value = "= Fields.Disc15"
        '
        'TextBox467
        '
        Me.TextBox467.Name = "TextBox467"
        Me.TextBox467.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox467.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox467.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox467.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox467.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox467.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox467.Style.Color = System.Drawing.Color.Navy
        Me.TextBox467.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox467.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox467.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox467.Value = "= Fields.TipoFormacao15"
        '
        'TextBox468
        '
        Me.TextBox468.Name = "TextBox468"
        Me.TextBox468.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox468.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox468.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox468.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox468.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox468.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox468.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox468.Style.Color = System.Drawing.Color.Navy
        Me.TextBox468.Style.Font.Name = "Arial"
        Me.TextBox468.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox468.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox468.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox468.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox468.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox468.Value = "FJ"
        '
        'TextBox469
        '
        Me.TextBox469.Name = "TextBox469"
        Me.TextBox469.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox469.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox469.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox469.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox469.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox469.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox469.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox469.Style.Color = System.Drawing.Color.Navy
        Me.TextBox469.Style.Font.Name = "Arial"
        Me.TextBox469.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox469.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox469.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox469.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox469.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox469.Value = "FI"
        '
        'TextBox470
        '
        Me.TextBox470.Name = "TextBox470"
        Me.TextBox470.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox470.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox470.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox470.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox470.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox470.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox470.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox470.Style.Color = System.Drawing.Color.Navy
        Me.TextBox470.Style.Font.Name = "Arial"
        Me.TextBox470.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox470.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox470.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox470.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox470.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox470.Value = "CF"
        '
        'TextBox471
        '
        Me.TextBox471.Name = "TextBox471"
        Me.TextBox471.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox471.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox471.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox471.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox471.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox471.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox471.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox471.Style.Color = System.Drawing.Color.Navy
        Me.TextBox471.Style.Font.Name = "Arial"
        Me.TextBox471.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox471.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox471.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox471.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox471.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox471.Value = "CI"
        '
        'TextBox472
        '
        Me.TextBox472.Name = "TextBox472"
        Me.TextBox472.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox472.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox472.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox472.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox472.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox472.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox472.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox472.Style.Color = System.Drawing.Color.Navy
        Me.TextBox472.Style.Font.Name = "Arial"
        Me.TextBox472.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox472.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox472.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox472.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox472.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox472.Value = "AV"
        '
        'TextBox473
        '
        Me.TextBox473.Name = "TextBox473"
        Me.TextBox473.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox473.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox473.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox473.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox473.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox473.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox473.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox473.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox473.Style.Color = System.Drawing.Color.Navy
        Me.TextBox473.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox473.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox473.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox473.Value = "= Fields.Disc16"
        '
        'TextBox474
        '
        Me.TextBox474.Name = "TextBox474"
        Me.TextBox474.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox474.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox474.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox474.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox474.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox474.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox474.Style.Color = System.Drawing.Color.Navy
        Me.TextBox474.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox474.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox474.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox474.Value = "= Fields.TipoFormacao16"
        '
        'TextBox475
        '
        Me.TextBox475.Name = "TextBox475"
        Me.TextBox475.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox475.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox475.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox475.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox475.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox475.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox475.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox475.Style.Color = System.Drawing.Color.Navy
        Me.TextBox475.Style.Font.Name = "Arial"
        Me.TextBox475.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox475.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox475.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox475.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox475.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox475.Value = "FJ"
        '
        'TextBox476
        '
        Me.TextBox476.Name = "TextBox476"
        Me.TextBox476.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox476.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox476.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox476.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox476.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox476.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox476.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox476.Style.Color = System.Drawing.Color.Navy
        Me.TextBox476.Style.Font.Name = "Arial"
        Me.TextBox476.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox476.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox476.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox476.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox476.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox476.Value = "FI"
        '
        'TextBox477
        '
        Me.TextBox477.Name = "TextBox477"
        Me.TextBox477.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox477.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox477.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox477.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox477.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox477.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox477.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox477.Style.Color = System.Drawing.Color.Navy
        Me.TextBox477.Style.Font.Name = "Arial"
        Me.TextBox477.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox477.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox477.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox477.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox477.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox477.Value = "CF"
        '
        'TextBox478
        '
        Me.TextBox478.Name = "TextBox478"
        Me.TextBox478.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox478.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox478.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox478.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox478.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox478.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox478.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox478.Style.Color = System.Drawing.Color.Navy
        Me.TextBox478.Style.Font.Name = "Arial"
        Me.TextBox478.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox478.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox478.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox478.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox478.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox478.Value = "CI"
        '
        'TextBox479
        '
        Me.TextBox479.Name = "TextBox479"
        Me.TextBox479.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox479.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox479.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox479.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox479.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox479.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox479.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox479.Style.Color = System.Drawing.Color.Navy
        Me.TextBox479.Style.Font.Name = "Arial"
        Me.TextBox479.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox479.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox479.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox479.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox479.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox479.Value = "AV"
        '
        'TextBox480
        '
        Me.TextBox480.Name = "TextBox480"
        Me.TextBox480.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox480.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox480.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox480.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox480.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox480.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox480.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox480.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox480.Style.Color = System.Drawing.Color.Navy
        Me.TextBox480.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox480.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox480.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox480.Value = "= Fields.Disc17"
        '
        'TextBox481
        '
        Me.TextBox481.Name = "TextBox481"
        Me.TextBox481.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox481.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox481.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox481.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox481.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox481.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox481.Style.Color = System.Drawing.Color.Navy
        Me.TextBox481.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox481.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox481.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox481.Value = "= Fields.TipoFormacao17"
        '
        'TextBox482
        '
        Me.TextBox482.Name = "TextBox482"
        Me.TextBox482.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox482.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox482.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox482.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox482.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox482.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox482.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox482.Style.Color = System.Drawing.Color.Navy
        Me.TextBox482.Style.Font.Name = "Arial"
        Me.TextBox482.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox482.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox482.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox482.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox482.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox482.Value = "FJ"
        '
        'TextBox483
        '
        Me.TextBox483.Name = "TextBox483"
        Me.TextBox483.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox483.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox483.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox483.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox483.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox483.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox483.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox483.Style.Color = System.Drawing.Color.Navy
        Me.TextBox483.Style.Font.Name = "Arial"
        Me.TextBox483.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox483.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox483.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox483.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox483.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox483.Value = "FI"
        '
        'TextBox484
        '
        Me.TextBox484.Name = "TextBox484"
        Me.TextBox484.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox484.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox484.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox484.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox484.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox484.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox484.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox484.Style.Color = System.Drawing.Color.Navy
        Me.TextBox484.Style.Font.Name = "Arial"
        Me.TextBox484.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox484.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox484.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox484.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox484.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox484.Value = "CF"
        '
        'TextBox485
        '
        Me.TextBox485.Name = "TextBox485"
        Me.TextBox485.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox485.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox485.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox485.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox485.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox485.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox485.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox485.Style.Color = System.Drawing.Color.Navy
        Me.TextBox485.Style.Font.Name = "Arial"
        Me.TextBox485.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox485.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox485.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox485.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox485.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox485.Value = "CI"
        '
        'TextBox486
        '
        Me.TextBox486.Name = "TextBox486"
        Me.TextBox486.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox486.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox486.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox486.Style.BorderColor.Left = System.Drawing.Color.White
    End Sub

    #End Region
End Class
End Namespace
