Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report
        Private Sub InitializeComponentPart12()
            Me.TextBox305.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox305.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox305.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox305.Style.Color = System.Drawing.Color.Navy
            Me.TextBox305.Style.Font.Name = "Arial"
            Me.TextBox305.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox305.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox305.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox305.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox305.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox305.Value = "AL"
            '
            'TextBox306
            '
            Me.TextBox306.Name = "TextBox306"
            Me.TextBox306.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox306.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox306.Style.BorderColor.Bottom = System.Drawing.Color.White
            Me.TextBox306.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox306.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox306.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox306.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox306.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox306.Style.Color = System.Drawing.Color.Navy
            Me.TextBox306.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox306.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox306.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox306.Value = "= Fields.Disc3"
            '
            'TextBox307
            '
            Me.TextBox307.Name = "TextBox307"
            Me.TextBox307.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox307.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox307.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox307.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox307.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox307.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox307.Style.Color = System.Drawing.Color.Navy
            Me.TextBox307.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox307.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox307.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox307.Value = "= Fields.TipoFormacao3"
            '
            'TextBox308
            '
            Me.TextBox308.Name = "TextBox308"
            Me.TextBox308.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox308.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox308.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox308.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox308.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox308.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox308.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox308.Style.Color = System.Drawing.Color.Navy
            Me.TextBox308.Style.Font.Name = "Arial"
            Me.TextBox308.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox308.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox308.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox308.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox308.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox308.Value = "FJ"
            '
            'TextBox309
            '
            Me.TextBox309.Name = "TextBox309"
            Me.TextBox309.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox309.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox309.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox309.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox309.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox309.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox309.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox309.Style.Color = System.Drawing.Color.Navy
            Me.TextBox309.Style.Font.Name = "Arial"
            Me.TextBox309.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox309.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox309.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox309.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox309.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox309.Value = "FI"
            '
            'TextBox310
            '
            Me.TextBox310.Name = "TextBox310"
            Me.TextBox310.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox310.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox310.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox310.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox310.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox310.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox310.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox310.Style.Color = System.Drawing.Color.Navy
            Me.TextBox310.Style.Font.Name = "Arial"
            Me.TextBox310.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox310.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox310.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox310.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox310.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox310.Value = "CF"
            '
            'TextBox311
            '
            Me.TextBox311.Name = "TextBox311"
            Me.TextBox311.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox311.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox311.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox311.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox311.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox311.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox311.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox311.Style.Color = System.Drawing.Color.Navy
            Me.TextBox311.Style.Font.Name = "Arial"
            Me.TextBox311.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox311.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox311.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox311.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox311.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox311.Value = "CI"
            '
            'TextBox312
            '
            Me.TextBox312.Name = "TextBox312"
            Me.TextBox312.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox312.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox312.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox312.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox312.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox312.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox312.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox312.Style.Color = System.Drawing.Color.Navy
            Me.TextBox312.Style.Font.Name = "Arial"
            Me.TextBox312.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox312.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox312.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox312.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox312.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox312.Value = "AV"
            '
            'TextBox313
            '
            Me.TextBox313.Name = "TextBox313"
            Me.TextBox313.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox313.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox313.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox313.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox313.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox313.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox313.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox313.Style.Color = System.Drawing.Color.Navy
            Me.TextBox313.Style.Font.Name = "Arial"
            Me.TextBox313.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox313.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox313.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox313.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox313.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox313.Value = "AL"
            '
            'TextBox314
            '
            Me.TextBox314.Name = "TextBox314"
            Me.TextBox314.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox314.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox314.Style.BorderColor.Bottom = System.Drawing.Color.White
            Me.TextBox314.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox314.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox314.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox314.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox314.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox314.Style.Color = System.Drawing.Color.Navy
            Me.TextBox314.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox314.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox314.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox314.Value = "= Fields.Disc4"
            '
            'TextBox315
            '
            Me.TextBox315.Name = "TextBox315"
            Me.TextBox315.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox315.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox315.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox315.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox315.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox315.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox315.Style.Color = System.Drawing.Color.Navy
            Me.TextBox315.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox315.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox315.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox315.Value = "= Fields.TipoFormacao4"
            '
            'TextBox316
            '
            Me.TextBox316.Name = "TextBox316"
            Me.TextBox316.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox316.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox316.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox316.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox316.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox316.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox316.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox316.Style.Color = System.Drawing.Color.Navy
            Me.TextBox316.Style.Font.Name = "Arial"
            Me.TextBox316.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox316.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox316.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox316.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox316.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox316.Value = "FJ"
            '
            'TextBox317
            '
            Me.TextBox317.Name = "TextBox317"
            Me.TextBox317.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox317.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox317.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox317.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox317.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox317.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox317.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox317.Style.Color = System.Drawing.Color.Navy
            Me.TextBox317.Style.Font.Name = "Arial"
            Me.TextBox317.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox317.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox317.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox317.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox317.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox317.Value = "FI"
            '
            'TextBox318
            '
            Me.TextBox318.Name = "TextBox318"
            Me.TextBox318.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox318.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox318.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox318.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox318.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox318.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox318.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox318.Style.Color = System.Drawing.Color.Navy
            Me.TextBox318.Style.Font.Name = "Arial"
            Me.TextBox318.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox318.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox318.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox318.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox318.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox318.Value = "CF"
            '
            'TextBox319
            '
            Me.TextBox319.Name = "TextBox319"
            Me.TextBox319.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox319.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox319.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox319.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox319.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox319.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox319.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox319.Style.Color = System.Drawing.Color.Navy
            Me.TextBox319.Style.Font.Name = "Arial"
            Me.TextBox319.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox319.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox319.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox319.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox319.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox319.Value = "CI"
            '
            'TextBox320
            '
            Me.TextBox320.Name = "TextBox320"
            Me.TextBox320.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox320.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox320.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox320.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox320.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox320.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox320.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox320.Style.Color = System.Drawing.Color.Navy
            Me.TextBox320.Style.Font.Name = "Arial"
            Me.TextBox320.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox320.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox320.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox320.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox320.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox320.Value = "AV"
            '
            'TextBox321
            '
            Me.TextBox321.Name = "TextBox321"
            Me.TextBox321.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox321.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox321.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox321.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox321.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox321.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox321.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox321.Style.Color = System.Drawing.Color.Navy
            Me.TextBox321.Style.Font.Name = "Arial"
            Me.TextBox321.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox321.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox321.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox321.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox321.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox321.Value = "AL"
            '
            'TextBox322
            '
            Me.TextBox322.Name = "TextBox322"
            Me.TextBox322.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.400001287460327R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox322.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox322.Style.BorderColor.Bottom = System.Drawing.Color.White
            Me.TextBox322.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox322.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox322.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox322.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox322.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox322.Style.Color = System.Drawing.Color.Navy
            Me.TextBox322.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox322.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox322.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox322.Value = "= Fields.Disc5"
            '
            'TextBox323
            '
            Me.TextBox323.Name = "TextBox323"
            Me.TextBox323.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000015258789062R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox323.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox323.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox323.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox323.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox323.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox323.Style.Color = System.Drawing.Color.Navy
            Me.TextBox323.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox323.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox323.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox323.Value = "= Fields.TipoFormacao5"
            '
            'TextBox324
            '
            Me.TextBox324.Name = "TextBox324"
            Me.TextBox324.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox324.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox324.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox324.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox324.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox324.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox324.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox324.Style.Color = System.Drawing.Color.Navy
            Me.TextBox324.Style.Font.Name = "Arial"
            Me.TextBox324.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox324.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox324.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox324.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox324.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox324.Value = "FJ"
            '
            'TextBox325
            '
            Me.TextBox325.Name = "TextBox325"
            Me.TextBox325.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox325.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox325.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox325.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox325.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox325.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox325.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox325.Style.Color = System.Drawing.Color.Navy
            Me.TextBox325.Style.Font.Name = "Arial"
            Me.TextBox325.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox325.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox325.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox325.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox325.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox325.Value = "FI"
            '
            'TextBox326
            '
            Me.TextBox326.Name = "TextBox326"
            Me.TextBox326.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox326.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox326.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox326.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox326.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox326.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox326.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox326.Style.Color = System.Drawing.Color.Navy
            Me.TextBox326.Style.Font.Name = "Arial"
            Me.TextBox326.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox326.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox326.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox326.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox326.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox326.Value = "CF"
            '
            'TextBox327
            '
            Me.TextBox327.Name = "TextBox327"
            Me.TextBox327.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox327.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox327.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox327.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox327.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox327.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox327.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox327.Style.Color = System.Drawing.Color.Navy
            Me.TextBox327.Style.Font.Name = "Arial"
            Me.TextBox327.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox327.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox327.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox327.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox327.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox327.Value = "CI"
            '
            'TextBox328
            '
            Me.TextBox328.Name = "TextBox328"
            Me.TextBox328.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox328.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox328.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox328.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox328.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox328.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox328.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox328.Style.Color = System.Drawing.Color.Navy
            Me.TextBox328.Style.Font.Name = "Arial"
            Me.TextBox328.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox328.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox328.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox328.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox328.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox328.Value = "AV"
            '
            'TextBox329
            '
            Me.TextBox329.Name = "TextBox329"
            Me.TextBox329.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox329.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox329.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox329.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox329.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox329.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox329.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox329.Style.Color = System.Drawing.Color.Navy
            Me.TextBox329.Style.Font.Name = "Arial"
            Me.TextBox329.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox329.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox329.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox329.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox329.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox329.Value = "AL"
            '
            'TextBox330
            '
            Me.TextBox330.Name = "TextBox330"
            Me.TextBox330.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox330.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox330.Style.BorderColor.Bottom = System.Drawing.Color.White
            Me.TextBox330.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox330.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox330.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox330.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox330.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox330.Style.Color = System.Drawing.Color.Navy
            Me.TextBox330.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox330.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox330.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox330.Value = "= Fields.Disc6"
            '
            'TextBox331
            '
            Me.TextBox331.Name = "TextBox331"
            Me.TextBox331.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox331.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox331.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox331.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox331.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox331.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox331.Style.Color = System.Drawing.Color.Navy
            Me.TextBox331.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox331.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox331.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox331.Value = "= Fields.TipoFormacao6"
            '
            'TextBox332
            '
            Me.TextBox332.Name = "TextBox332"
            Me.TextBox332.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox332.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox332.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox332.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox332.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox332.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox332.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox332.Style.Color = System.Drawing.Color.Navy
            Me.TextBox332.Style.Font.Name = "Arial"
            Me.TextBox332.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox332.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox332.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox332.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox332.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox332.Value = "FJ"
            '
            'TextBox333
            '
            Me.TextBox333.Name = "TextBox333"
            Me.TextBox333.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox333.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox333.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox333.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox333.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox333.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox333.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox333.Style.Color = System.Drawing.Color.Navy
            Me.TextBox333.Style.Font.Name = "Arial"
            Me.TextBox333.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox333.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox333.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox333.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox333.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox333.Value = "FI"
            '
            'TextBox334
            '
            Me.TextBox334.Name = "TextBox334"
            Me.TextBox334.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox334.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox334.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox334.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox334.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox334.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox334.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox334.Style.Color = System.Drawing.Color.Navy
            Me.TextBox334.Style.Font.Name = "Arial"
            Me.TextBox334.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox334.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox334.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox334.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox334.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox334.Value = "CF"
            '
            'TextBox335
            '
            Me.TextBox335.Name = "TextBox335"
            Me.TextBox335.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox335.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox335.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox335.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox335.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox335.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox335.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox335.Style.Color = System.Drawing.Color.Navy
            Me.TextBox335.Style.Font.Name = "Arial"
            Me.TextBox335.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox335.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox335.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox335.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox335.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox335.Value = "CI"
            '
            'TextBox336
            '
            Me.TextBox336.Name = "TextBox336"
            Me.TextBox336.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox336.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox336.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox336.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox336.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox336.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox336.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox336.Style.Color = System.Drawing.Color.Navy
            Me.TextBox336.Style.Font.Name = "Arial"
            Me.TextBox336.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox336.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox336.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox336.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox336.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox336.Value = "AV"
        End Sub
    End Class
End Namespace
