Namespace Relatorios.Alunos
Partial Class RelatorioA01C_SubTrimestral
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart4()
        '
        'TextBox615
        '
        Me.TextBox615.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox615.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox615.Value = "C"
        '
        'TextBox616
        '
        Me.TextBox616.Name = "TextBox616"
        Me.TextBox616.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox616.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox616.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox616.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox616.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox616.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox616.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox616.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox616.Style.Color = System.Drawing.Color.Navy
        Me.TextBox616.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox616.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox616.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox616.Value = "P"
        '
        'TextBox617
        '
        Me.TextBox617.Name = "TextBox617"
        Me.TextBox617.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707R), Telerik.Reporting.Drawing.Unit.Cm(0.30000010132789612R))
        Me.TextBox617.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox617.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox617.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox617.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox617.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox617.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox617.Style.Color = System.Drawing.Color.Navy
        Me.TextBox617.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox617.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox617.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox617.Value = "3ºT"
        '
        'TextBox618
        '
        Me.TextBox618.Name = "TextBox618"
        Me.TextBox618.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox618.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox618.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox618.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox618.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox618.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox618.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox618.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox618.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox618.Style.Color = System.Drawing.Color.Navy
        Me.TextBox618.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox618.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox618.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox618.Value = "C"
        '
        'TextBox619
        '
        Me.TextBox619.Name = "TextBox619"
        Me.TextBox619.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4199994206428528R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox619.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox619.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox619.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox619.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox619.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox619.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox619.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox619.Style.Color = System.Drawing.Color.Navy
        Me.TextBox619.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox619.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox619.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox619.Value = "P"
        '
        'TextBox620
        '
        Me.TextBox620.Name = "TextBox620"
        Me.TextBox620.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8399997353553772R), Telerik.Reporting.Drawing.Unit.Cm(0.30020025372505188R))
        Me.TextBox620.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox620.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox620.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox620.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox620.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox620.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox620.Style.Color = System.Drawing.Color.Navy
        Me.TextBox620.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox620.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox620.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox620.Value = "4ºT"
        '
        'TextBox614
        '
        Me.TextBox614.Name = "TextBox614"
        Me.TextBox614.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.359999895095825R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox614.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox614.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox614.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox614.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox614.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox614.Style.Color = System.Drawing.Color.Navy
        Me.TextBox614.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox614.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox614.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox614.Value = "=Fields.Disciplina1"
        '
        'TextBox622
        '
        Me.TextBox622.Name = "TextBox622"
        Me.TextBox622.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox622.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox622.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox622.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox622.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox622.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox622.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox622.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox622.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox622.Style.Color = System.Drawing.Color.Navy
        Me.TextBox622.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox622.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox622.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox622.Value = "C"
        '
        'TextBox623
        '
        Me.TextBox623.Name = "TextBox623"
        Me.TextBox623.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox623.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox623.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox623.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox623.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox623.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox623.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox623.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox623.Style.Color = System.Drawing.Color.Navy
        Me.TextBox623.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox623.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox623.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox623.Value = "P"
        '
        'TextBox624
        '
        Me.TextBox624.Name = "TextBox624"
        Me.TextBox624.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707R), Telerik.Reporting.Drawing.Unit.Cm(0.30000010132789612R))
        Me.TextBox624.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox624.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox624.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox624.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox624.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox624.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox624.Style.Color = System.Drawing.Color.Navy
        Me.TextBox624.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox624.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox624.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox624.Value = "1ºT"
        '
        'TextBox625
        '
        Me.TextBox625.Name = "TextBox625"
        Me.TextBox625.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox625.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox625.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox625.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox625.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox625.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox625.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox625.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox625.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox625.Style.Color = System.Drawing.Color.Navy
        Me.TextBox625.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox625.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox625.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox625.Value = "C"
        '
        'TextBox626
        '
        Me.TextBox626.Name = "TextBox626"
        Me.TextBox626.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox626.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox626.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox626.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox626.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox626.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox626.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox626.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox626.Style.Color = System.Drawing.Color.Navy
        Me.TextBox626.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox626.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox626.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox626.Value = "P"
        '
        'TextBox627
        '
        Me.TextBox627.Name = "TextBox627"
        Me.TextBox627.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8400005102157593R), Telerik.Reporting.Drawing.Unit.Cm(0.30020025372505188R))
        Me.TextBox627.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox627.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox627.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox627.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox627.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox627.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox627.Style.Color = System.Drawing.Color.Navy
        Me.TextBox627.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox627.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox627.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox627.Value = "2ºT"
        '
        'TextBox629
        '
        Me.TextBox629.Name = "TextBox629"
        Me.TextBox629.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox629.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox629.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox629.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox629.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox629.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox629.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox629.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox629.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox629.Style.Color = System.Drawing.Color.Navy
        Me.TextBox629.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox629.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox629.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox629.Value = "C"
        '
        'TextBox630
        '
        Me.TextBox630.Name = "TextBox630"
        Me.TextBox630.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox630.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox630.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox630.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox630.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox630.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox630.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox630.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox630.Style.Color = System.Drawing.Color.Navy
        Me.TextBox630.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox630.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox630.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox630.Value = "P"
        '
        'TextBox631
        '
        Me.TextBox631.Name = "TextBox631"
        Me.TextBox631.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707R), Telerik.Reporting.Drawing.Unit.Cm(0.30000010132789612R))
        Me.TextBox631.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox631.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox631.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox631.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox631.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox631.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox631.Style.Color = System.Drawing.Color.Navy
        Me.TextBox631.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox631.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox631.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox631.Value = "3ºT"
        '
        'TextBox632
        '
        Me.TextBox632.Name = "TextBox632"
        Me.TextBox632.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox632.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox632.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox632.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox632.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox632.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox632.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox632.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox632.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox632.Style.Color = System.Drawing.Color.Navy
        Me.TextBox632.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox632.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox632.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox632.Value = "C"
        '
        'TextBox633
        '
        Me.TextBox633.Name = "TextBox633"
        Me.TextBox633.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox633.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox633.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox633.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox633.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox633.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox633.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox633.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox633.Style.Color = System.Drawing.Color.Navy
        Me.TextBox633.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox633.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox633.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox633.Value = "P"
        '
        'TextBox634
        '
        Me.TextBox634.Name = "TextBox634"
        Me.TextBox634.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8400005102157593R), Telerik.Reporting.Drawing.Unit.Cm(0.30020025372505188R))
        Me.TextBox634.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox634.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox634.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox634.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox634.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox634.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox634.Style.Color = System.Drawing.Color.Navy
        Me.TextBox634.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox634.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox634.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox634.Value = "4ºT"
        '
        'TextBox628
        '
        Me.TextBox628.Name = "TextBox628"
        Me.TextBox628.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3600010871887207R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox628.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox628.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox628.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox628.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox628.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox628.Style.Color = System.Drawing.Color.Navy
        Me.TextBox628.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox628.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox628.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox628.Value = "=Fields.Disciplina2"
        '
        'TextBox636
        '
        Me.TextBox636.Name = "TextBox636"
        Me.TextBox636.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox636.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox636.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox636.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox636.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox636.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox636.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox636.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox636.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox636.Style.Color = System.Drawing.Color.Navy
        Me.TextBox636.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox636.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox636.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox636.Value = "C"
        '
        'TextBox637
        '
        Me.TextBox637.Name = "TextBox637"
        Me.TextBox637.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox637.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox637.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox637.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox637.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox637.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox637.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox637.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox637.Style.Color = System.Drawing.Color.Navy
        Me.TextBox637.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox637.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox637.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox637.Value = "P"
        '
        'TextBox638
        '
        Me.TextBox638.Name = "TextBox638"
        Me.TextBox638.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707R), Telerik.Reporting.Drawing.Unit.Cm(0.30000010132789612R))
        Me.TextBox638.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox638.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox638.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox638.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox638.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox638.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox638.Style.Color = System.Drawing.Color.Navy
        Me.TextBox638.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox638.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox638.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox638.Value = "1ºT"
        '
        'TextBox639
        '
        Me.TextBox639.Name = "TextBox639"
        Me.TextBox639.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999977827072144R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox639.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox639.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox639.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox639.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox639.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox639.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox639.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox639.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox639.Style.Color = System.Drawing.Color.Navy
        Me.TextBox639.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox639.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox639.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox639.Value = "C"
        '
        'TextBox640
        '
        Me.TextBox640.Name = "TextBox640"
        Me.TextBox640.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox640.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox640.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox640.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox640.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox640.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox640.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox640.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox640.Style.Color = System.Drawing.Color.Navy
        Me.TextBox640.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox640.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox640.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox640.Value = "P"
        '
        'TextBox641
        '
        Me.TextBox641.Name = "TextBox641"
        Me.TextBox641.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8400000929832458R), Telerik.Reporting.Drawing.Unit.Cm(0.30020025372505188R))
        Me.TextBox641.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox641.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox641.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox641.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox641.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox641.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox641.Style.Color = System.Drawing.Color.Navy
        Me.TextBox641.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox641.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox641.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox641.Value = "2ºT"
        '
        'TextBox643
        '
        Me.TextBox643.Name = "TextBox643"
        Me.TextBox643.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox643.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox643.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox643.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox643.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox643.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox643.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox643.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox643.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox643.Style.Color = System.Drawing.Color.Navy
        Me.TextBox643.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox643.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox643.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox643.Value = "C"
        '
        'TextBox644
        '
        Me.TextBox644.Name = "TextBox644"
        Me.TextBox644.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999977827072144R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox644.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox644.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox644.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox644.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox644.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox644.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox644.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox644.Style.Color = System.Drawing.Color.Navy
        Me.TextBox644.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox644.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox644.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox644.Value = "P"
        '
        'TextBox645
        '
        Me.TextBox645.Name = "TextBox645"
        Me.TextBox645.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707R), Telerik.Reporting.Drawing.Unit.Cm(0.30000010132789612R))
        Me.TextBox645.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox645.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox645.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox645.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox645.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox645.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox645.Style.Color = System.Drawing.Color.Navy
        Me.TextBox645.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox645.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox645.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox645.Value = "3ºT"
        '
        'TextBox646
        '
        Me.TextBox646.Name = "TextBox646"
        Me.TextBox646.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999977827072144R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox646.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox646.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox646.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox646.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox646.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox646.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox646.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox646.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox646.Style.Color = System.Drawing.Color.Navy
        Me.TextBox646.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox646.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox646.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox646.Value = "C"
        '
        'TextBox647
        '
        Me.TextBox647.Name = "TextBox647"
        Me.TextBox647.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999977827072144R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox647.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox647.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox647.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox647.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox647.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox647.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox647.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox647.Style.Color = System.Drawing.Color.Navy
        Me.TextBox647.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox647.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox647.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox647.Value = "P"
        '
        'TextBox648
        '
        Me.TextBox648.Name = "TextBox648"
        Me.TextBox648.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8399997353553772R), Telerik.Reporting.Drawing.Unit.Cm(0.30020025372505188R))
        Me.TextBox648.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox648.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox648.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox648.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox648.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox648.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox648.Style.Color = System.Drawing.Color.Navy
        Me.TextBox648.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox648.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox648.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox648.Value = "4ºT"
        '
        'TextBox642
        '
        Me.TextBox642.Name = "TextBox642"
        Me.TextBox642.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.359998941421509R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox642.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox642.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox642.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox642.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox642.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox642.Style.Color = System.Drawing.Color.Navy
        Me.TextBox642.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox642.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox642.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox642.Value = "=Fields.Disciplina3"
        '
        'TextBox650
        '
        Me.TextBox650.Name = "TextBox650"
        Me.TextBox650.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999977827072144R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox650.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox650.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox650.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox650.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox650.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox650.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox650.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox650.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox650.Style.Color = System.Drawing.Color.Navy
        Me.TextBox650.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox650.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox650.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox650.Value = "C"
        '
        'TextBox651
        '
        Me.TextBox651.Name = "TextBox651"
        Me.TextBox651.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999977827072144R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))

    End Sub
End Class
End Namespace
