Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart6()
        '
        'TextBox512
        '
        Me.TextBox512.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox512.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox512.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox512.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox512.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox512.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox512.Style.Color = System.Drawing.Color.Navy
        Me.TextBox512.Style.Font.Name = "Arial"
        Me.TextBox512.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox512.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox512.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox512.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox512.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox512.Value = "CI"
        '
        'TextBox513
        '
        Me.TextBox513.Name = "TextBox513"
        Me.TextBox513.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox513.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox513.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox513.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox513.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox513.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox513.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox513.Style.Color = System.Drawing.Color.Navy
        Me.TextBox513.Style.Font.Name = "Arial"
        Me.TextBox513.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox513.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox513.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox513.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox513.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox513.Value = "AV"
        '
        'TextBox514
        '
        Me.TextBox514.Name = "TextBox514"
        Me.TextBox514.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox514.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox514.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox514.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox514.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox514.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox514.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox514.Style.Color = System.Drawing.Color.Navy
        Me.TextBox514.Style.Font.Name = "Arial"
        Me.TextBox514.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox514.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox514.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox514.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox514.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox514.Value = "AL"
        '
        'TextBox515
        '
        Me.TextBox515.Name = "TextBox515"
        Me.TextBox515.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000015258789062R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox515.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox515.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox515.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox515.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox515.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox515.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox515.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox515.Style.Color = System.Drawing.Color.Navy
        Me.TextBox515.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox515.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox515.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox515.Value = "= Fields.Disc2"
        '
        'TextBox516
        '
        Me.TextBox516.Name = "TextBox516"
        Me.TextBox516.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000015258789062R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox516.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox516.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox516.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox516.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox516.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox516.Style.Color = System.Drawing.Color.Navy
        Me.TextBox516.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox516.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox516.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox516.Value = "= Fields.TipoFormacao2"
        '
        'TextBox517
        '
        Me.TextBox517.Name = "TextBox517"
        Me.TextBox517.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox517.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox517.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox517.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox517.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox517.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox517.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox517.Style.Color = System.Drawing.Color.Navy
        Me.TextBox517.Style.Font.Name = "Arial"
        Me.TextBox517.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox517.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox517.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox517.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox517.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox517.Value = "FJ"
        '
        'TextBox518
        '
        Me.TextBox518.Name = "TextBox518"
        Me.TextBox518.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox518.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox518.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox518.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox518.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox518.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox518.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox518.Style.Color = System.Drawing.Color.Navy
        Me.TextBox518.Style.Font.Name = "Arial"
        Me.TextBox518.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox518.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox518.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox518.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox518.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox518.Value = "FI"
        '
        'TextBox519
        '
        Me.TextBox519.Name = "TextBox519"
        Me.TextBox519.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox519.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox519.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox519.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox519.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox519.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox519.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox519.Style.Color = System.Drawing.Color.Navy
        Me.TextBox519.Style.Font.Name = "Arial"
        Me.TextBox519.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox519.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox519.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox519.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox519.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox519.Value = "CF"
        '
        'TextBox520
        '
        Me.TextBox520.Name = "TextBox520"
        Me.TextBox520.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox520.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox520.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox520.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox520.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox520.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox520.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox520.Style.Color = System.Drawing.Color.Navy
        Me.TextBox520.Style.Font.Name = "Arial"
        Me.TextBox520.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox520.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox520.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox520.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox520.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox520.Value = "CI"
        '
        'TextBox521
        '
        Me.TextBox521.Name = "TextBox521"
        Me.TextBox521.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox521.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox521.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox521.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox521.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox521.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox521.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox521.Style.Color = System.Drawing.Color.Navy
        Me.TextBox521.Style.Font.Name = "Arial"
        Me.TextBox521.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox521.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox521.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox521.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox521.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox521.Value = "AV"
        '
        'TextBox522
        '
        Me.TextBox522.Name = "TextBox522"
        Me.TextBox522.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox522.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox522.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox522.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox522.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox522.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox522.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox522.Style.Color = System.Drawing.Color.Navy
        Me.TextBox522.Style.Font.Name = "Arial"
        Me.TextBox522.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox522.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox522.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox522.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox522.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox522.Value = "AL"
        '
        'TextBox523
        '
        Me.TextBox523.Name = "TextBox523"
        Me.TextBox523.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox523.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox523.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox523.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox523.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox523.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox523.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox523.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox523.Style.Color = System.Drawing.Color.Navy
        Me.TextBox523.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox523.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox523.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox523.Value = "= Fields.Disc3"
        '
        'TextBox524
        '
        Me.TextBox524.Name = "TextBox524"
        Me.TextBox524.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox524.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox524.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox524.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox524.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox524.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox524.Style.Color = System.Drawing.Color.Navy
        Me.TextBox524.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox524.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox524.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox524.Value = "= Fields.TipoFormacao3"
        '
        'TextBox525
        '
        Me.TextBox525.Name = "TextBox525"
        Me.TextBox525.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox525.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox525.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox525.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox525.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox525.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox525.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox525.Style.Color = System.Drawing.Color.Navy
        Me.TextBox525.Style.Font.Name = "Arial"
        Me.TextBox525.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox525.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox525.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox525.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox525.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox525.Value = "FJ"
        '
        'TextBox526
        '
        Me.TextBox526.Name = "TextBox526"
        Me.TextBox526.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox526.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox526.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox526.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox526.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox526.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox526.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox526.Style.Color = System.Drawing.Color.Navy
        Me.TextBox526.Style.Font.Name = "Arial"
        Me.TextBox526.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox526.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox526.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox526.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox526.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox526.Value = "FI"
        '
        'TextBox527
        '
        Me.TextBox527.Name = "TextBox527"
        Me.TextBox527.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox527.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox527.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox527.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox527.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox527.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox527.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox527.Style.Color = System.Drawing.Color.Navy
        Me.TextBox527.Style.Font.Name = "Arial"
        Me.TextBox527.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox527.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox527.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox527.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox527.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox527.Value = "CF"
        '
        'TextBox528
        '
        Me.TextBox528.Name = "TextBox528"
        Me.TextBox528.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox528.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox528.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox528.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox528.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox528.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox528.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox528.Style.Color = System.Drawing.Color.Navy
        Me.TextBox528.Style.Font.Name = "Arial"
        Me.TextBox528.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox528.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox528.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox528.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox528.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox528.Value = "CI"
        '
        'TextBox529
        '
        Me.TextBox529.Name = "TextBox529"
        Me.TextBox529.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox529.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox529.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox529.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox529.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox529.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox529.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox529.Style.Color = System.Drawing.Color.Navy
        Me.TextBox529.Style.Font.Name = "Arial"
        Me.TextBox529.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox529.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox529.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox529.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox529.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox529.Value = "AV"
        '
        'TextBox530
        '
        Me.TextBox530.Name = "TextBox530"
        Me.TextBox530.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox530.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox530.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox530.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox530.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox530.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox530.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox530.Style.Color = System.Drawing.Color.Navy
        Me.TextBox530.Style.Font.Name = "Arial"
        Me.TextBox530.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox530.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox530.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox530.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox530.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox530.Value = "AL"
        '
        'TextBox531
        '
        Me.TextBox531.Name = "TextBox531"
        Me.TextBox531.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox531.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox531.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox531.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox531.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox531.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox531.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox531.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox531.Style.Color = System.Drawing.Color.Navy
        Me.TextBox531.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox531.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox531.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox531.Value = "= Fields.Disc4"
        '
        'TextBox532
        '
        Me.TextBox532.Name = "TextBox532"
        Me.TextBox532.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox532.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox532.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox532.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox532.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox532.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox532.Style.Color = System.Drawing.Color.Navy
        Me.TextBox532.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox532.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox532.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox532.Value = "= Fields.TipoFormacao4"
        '
        'TextBox533
        '
        Me.TextBox533.Name = "TextBox533"
        Me.TextBox533.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox533.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox533.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox533.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox533.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox533.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox533.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox533.Style.Color = System.Drawing.Color.Navy
        Me.TextBox533.Style.Font.Name = "Arial"
        Me.TextBox533.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox533.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox533.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox533.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox533.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox533.Value = "FJ"
        '
        'TextBox534
        '
        Me.TextBox534.Name = "TextBox534"
        Me.TextBox534.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox534.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox534.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox534.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox534.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox534.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox534.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox534.Style.Color = System.Drawing.Color.Navy
        Me.TextBox534.Style.Font.Name = "Arial"
        Me.TextBox534.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox534.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox534.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox534.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox534.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox534.Value = "FI"
        '
        'TextBox535
        '
        Me.TextBox535.Name = "TextBox535"
        Me.TextBox535.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox535.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox535.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox535.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox535.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox535.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox535.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox535.Style.Color = System.Drawing.Color.Navy
        Me.TextBox535.Style.Font.Name = "Arial"
        Me.TextBox535.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox535.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox535.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox535.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox535.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox535.Value = "CF"
        '
        'TextBox536
        '
        Me.TextBox536.Name = "TextBox536"
        Me.TextBox536.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox536.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox536.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox536.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox536.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox536.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox536.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox536.Style.Color = System.Drawing.Color.Navy
        Me.TextBox536.Style.Font.Name = "Arial"
        Me.TextBox536.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox536.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox536.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox536.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox536.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox536.Value = "CI"
        '
        'TextBox537
        '
        Me.TextBox537.Name = "TextBox537"
        Me.TextBox537.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox537.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox537.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox537.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox537.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox537.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox537.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox537.Style.Color = System.Drawing.Color.Navy
        Me.TextBox537.Style.Font.Name = "Arial"
        Me.TextBox537.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox537.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox537.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox537.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox537.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox537.Value = "AV"
        '
        'TextBox538
        '
        Me.TextBox538.Name = "TextBox538"
        Me.TextBox538.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox538.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox538.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox538.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox538.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox538.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox538.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox538.Style.Color = System.Drawing.Color.Navy
        Me.TextBox538.Style.Font.Name = "Arial"
        Me.TextBox538.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox538.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox538.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox538.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox538.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox538.Value = "AL"
        '
        'TextBox539
        '
        Me.TextBox539.Name = "TextBox539"
        Me.TextBox539.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.400001287460327R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox539.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox539.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox539.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox539.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox539.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox539.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox539.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox539.Style.Color = System.Drawing.Color.Navy
        Me.TextBox539.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox539.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox539.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox539.Value = "= Fields.Disc5"
        '
        'TextBox540
        '
        Me.TextBox540.Name = "TextBox540"
        Me.TextBox540.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000015258789062R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox540.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox540.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox540.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox540.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox540.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox540.Style.Color = System.Drawing.Color.Navy
        Me.TextBox540.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox540.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox540.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox540.Value = "= Fields.TipoFormacao5"
        '
        'TextBox541
        '
        Me.TextBox541.Name = "TextBox541"
        Me.TextBox541.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox541.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox541.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox541.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox541.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox541.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox541.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox541.Style.Color = System.Drawing.Color.Navy
        Me.TextBox541.Style.Font.Name = "Arial"
        Me.TextBox541.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox541.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox541.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox541.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox541.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox541.Value = "FJ"
        '
        'TextBox542
        '
        Me.TextBox542.Name = "TextBox542"
        Me.TextBox542.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox542.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox542.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox542.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox542.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox542.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox542.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox542.Style.Color = System.Drawing.Color.Navy
        Me.TextBox542.Style.Font.Name = "Arial"
        Me.TextBox542.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox542.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox542.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox542.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox542.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox542.Value = "FI"
        '
        'TextBox543
        '
        Me.TextBox543.Name = "TextBox543"
        Me.TextBox543.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox543.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox543.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox543.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox543.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox543.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox543.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox543.Style.Color = System.Drawing.Color.Navy
        Me.TextBox543.Style.Font.Name = "Arial"
        Me.TextBox543.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox543.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    End Sub
End Class
End Namespace
