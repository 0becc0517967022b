Partial Class P36
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart2()
        '
        'txtPeso2A1PorHora
        '
        Me.txtPeso2A1PorHora.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso2A1PorHora.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso2A1PorHora.Value = ""
        '
        'txtPeso3A1PorHora
        '
        Me.txtPeso3A1PorHora.Name = "txtPeso3A1PorHora"
        Me.txtPeso3A1PorHora.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000007390975952R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPeso3A1PorHora.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso3A1PorHora.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPeso3A1PorHora.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtPeso3A1PorHora.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso3A1PorHora.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso3A1PorHora.Style.Color = System.Drawing.Color.Navy
        Me.txtPeso3A1PorHora.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso3A1PorHora.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso3A1PorHora.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso3A1PorHora.Value = ""
        '
        'txtPeso4A1PorHora
        '
        Me.txtPeso4A1PorHora.Name = "txtPeso4A1PorHora"
        Me.txtPeso4A1PorHora.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPeso4A1PorHora.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso4A1PorHora.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPeso4A1PorHora.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtPeso4A1PorHora.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso4A1PorHora.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso4A1PorHora.Style.Color = System.Drawing.Color.Black
        Me.txtPeso4A1PorHora.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso4A1PorHora.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso4A1PorHora.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso4A1PorHora.Value = ""
        '
        'TextBox35
        '
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox35.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox35.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox35.Style.Color = System.Drawing.Color.Gray
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox35.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox35.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "MC"
        '
        'TextBox36
        '
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox36.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox36.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox36.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox36.Style.Color = System.Drawing.Color.Gray
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox36.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox36.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "MR"
        '
        'TextBox37
        '
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox37.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox37.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox37.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox37.Style.Color = System.Drawing.Color.Black
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "T"
        '
        'txtPrimeiroAnoPorHora
        '
        Me.txtPrimeiroAnoPorHora.Name = "txtPrimeiroAnoPorHora"
        Me.txtPrimeiroAnoPorHora.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.2699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPrimeiroAnoPorHora.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPrimeiroAnoPorHora.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPrimeiroAnoPorHora.Style.Color = System.Drawing.Color.Navy
        Me.txtPrimeiroAnoPorHora.Style.Font.Bold = True
        Me.txtPrimeiroAnoPorHora.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPrimeiroAnoPorHora.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPrimeiroAnoPorHora.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrimeiroAnoPorHora.Value = ""
        '
        'txtPeso1A2PorHora
        '
        Me.txtPeso1A2PorHora.Name = "txtPeso1A2PorHora"
        Me.txtPeso1A2PorHora.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPeso1A2PorHora.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso1A2PorHora.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPeso1A2PorHora.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtPeso1A2PorHora.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso1A2PorHora.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtPeso1A2PorHora.Style.Color = System.Drawing.Color.Green
        Me.txtPeso1A2PorHora.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso1A2PorHora.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso1A2PorHora.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso1A2PorHora.Value = ""
        '
        'txtPeso2A2PorHora
        '
        Me.txtPeso2A2PorHora.Name = "txtPeso2A2PorHora"
        Me.txtPeso2A2PorHora.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPeso2A2PorHora.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso2A2PorHora.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPeso2A2PorHora.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtPeso2A2PorHora.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso2A2PorHora.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso2A2PorHora.Style.Color = System.Drawing.Color.Maroon
        Me.txtPeso2A2PorHora.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso2A2PorHora.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso2A2PorHora.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso2A2PorHora.Value = ""
        '
        'txtPeso3A2PorHora
        '
        Me.txtPeso3A2PorHora.Name = "txtPeso3A2PorHora"
        Me.txtPeso3A2PorHora.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPeso3A2PorHora.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso3A2PorHora.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPeso3A2PorHora.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso3A2PorHora.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso3A2PorHora.Style.Color = System.Drawing.Color.Navy
        Me.txtPeso3A2PorHora.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso3A2PorHora.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso3A2PorHora.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso3A2PorHora.Value = ""
        '
        'txtPeso4A2PorHora
        '
        Me.txtPeso4A2PorHora.Name = "txtPeso4A2PorHora"
        Me.txtPeso4A2PorHora.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPeso4A2PorHora.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso4A2PorHora.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPeso4A2PorHora.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso4A2PorHora.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso4A2PorHora.Style.Color = System.Drawing.Color.Black
        Me.txtPeso4A2PorHora.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso4A2PorHora.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso4A2PorHora.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso4A2PorHora.Value = ""
        '
        'TextBox51
        '
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox51.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox51.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox51.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox51.Style.Color = System.Drawing.Color.Gray
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox51.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox51.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.Value = "MC"
        '
        'TextBox52
        '
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox52.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox52.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox52.Style.Color = System.Drawing.Color.Gray
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox52.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox52.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "MR"
        '
        'TextBox53
        '
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox53.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox53.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox53.Style.Color = System.Drawing.Color.Black
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.Value = "T"
        '
        'txtSegundoAnoPorHora
        '
        Me.txtSegundoAnoPorHora.Name = "txtSegundoAnoPorHora"
        Me.txtSegundoAnoPorHora.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.2699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtSegundoAnoPorHora.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSegundoAnoPorHora.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSegundoAnoPorHora.Style.Color = System.Drawing.Color.Navy
        Me.txtSegundoAnoPorHora.Style.Font.Bold = True
        Me.txtSegundoAnoPorHora.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtSegundoAnoPorHora.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSegundoAnoPorHora.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSegundoAnoPorHora.Value = ""
        '
        'txtPeso1A3PorHora
        '
        Me.txtPeso1A3PorHora.Name = "txtPeso1A3PorHora"
        Me.txtPeso1A3PorHora.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPeso1A3PorHora.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso1A3PorHora.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPeso1A3PorHora.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso1A3PorHora.Style.Color = System.Drawing.Color.Green
        Me.txtPeso1A3PorHora.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso1A3PorHora.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso1A3PorHora.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso1A3PorHora.Value = ""
        '
        'txtPeso2A3PorHora
        '
        Me.txtPeso2A3PorHora.Name = "txtPeso2A3PorHora"
        Me.txtPeso2A3PorHora.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60999995470047R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPeso2A3PorHora.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso2A3PorHora.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPeso2A3PorHora.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso2A3PorHora.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso2A3PorHora.Style.Color = System.Drawing.Color.Maroon
        Me.txtPeso2A3PorHora.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso2A3PorHora.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso2A3PorHora.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso2A3PorHora.Value = ""
        '
        'txtPeso3A3PorHora
        '
        Me.txtPeso3A3PorHora.Name = "txtPeso3A3PorHora"
        Me.txtPeso3A3PorHora.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPeso3A3PorHora.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso3A3PorHora.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPeso3A3PorHora.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso3A3PorHora.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso3A3PorHora.Style.Color = System.Drawing.Color.Navy
        Me.txtPeso3A3PorHora.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso3A3PorHora.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso3A3PorHora.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso3A3PorHora.Value = ""
        '
        'txtPeso4A3PorHora
        '
        Me.txtPeso4A3PorHora.Name = "txtPeso4A3PorHora"
        Me.txtPeso4A3PorHora.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPeso4A3PorHora.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso4A3PorHora.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPeso4A3PorHora.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtPeso4A3PorHora.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso4A3PorHora.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso4A3PorHora.Style.Color = System.Drawing.Color.Black
        Me.txtPeso4A3PorHora.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso4A3PorHora.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso4A3PorHora.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso4A3PorHora.Value = ""
        '
        'TextBox60
        '
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox60.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox60.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox60.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox60.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox60.Style.Color = System.Drawing.Color.Gray
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox60.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox60.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "MC"
        '
        'TextBox61
        '
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox61.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox61.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox61.Style.Color = System.Drawing.Color.Gray
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox61.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox61.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.Value = "MR"
        '
        'TextBox62
        '
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox62.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox62.Style.Color = System.Drawing.Color.Black
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.Value = "T"
        '
        'txtTerceiroAnoPorHora
        '
        Me.txtTerceiroAnoPorHora.Name = "txtTerceiroAnoPorHora"
        Me.txtTerceiroAnoPorHora.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.2699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTerceiroAnoPorHora.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTerceiroAnoPorHora.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTerceiroAnoPorHora.Style.Color = System.Drawing.Color.Navy
        Me.txtTerceiroAnoPorHora.Style.Font.Bold = True
        Me.txtTerceiroAnoPorHora.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTerceiroAnoPorHora.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTerceiroAnoPorHora.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTerceiroAnoPorHora.Value = ""
        '
        'TextBox64
        '
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.71999996900558472R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox64.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox64.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox64.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox64.Style.Font.Bold = True
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.Value = "INJ."
        '
        'txtTotalPorHora
        '
        Me.txtTotalPorHora.Name = "txtTotalPorHora"
        Me.txtTotalPorHora.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.72000002861022949R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txtTotalPorHora.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTotalPorHora.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTotalPorHora.Style.Color = System.Drawing.Color.Navy
        Me.txtTotalPorHora.Style.Font.Bold = True
        Me.txtTotalPorHora.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTotalPorHora.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTotalPorHora.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalPorHora.Value = "T"
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.68999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox66.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox66.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox66.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "INJ."
        '
        'txtTotalMaxPorHora
        '
        Me.txtTotalMaxPorHora.Name = "txtTotalMaxPorHora"
        Me.txtTotalMaxPorHora.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69000005722045898R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTotalMaxPorHora.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTotalMaxPorHora.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTotalMaxPorHora.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTotalMaxPorHora.Style.Color = System.Drawing.Color.Navy
        Me.txtTotalMaxPorHora.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTotalMaxPorHora.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTotalMaxPorHora.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalMaxPorHora.Value = "T"
        '
        'TextBox68
        '
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3799999952316284R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox68.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox68.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox68.Style.Color = System.Drawing.Color.Navy
        Me.TextBox68.Style.Font.Bold = True
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.Value = "MAX"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2})
        Me.groupFooterSection.KeepTogether = False
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.Visible = False
        '
        'Table2
        '
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.3670823574066162R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.60999959707260132R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.60999959707260132R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.60999959707260132R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.60999959707260132R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.60999959707260132R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.60999959707260132R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.60999959707260132R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.60999959707260132R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.60999959707260132R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.60999959707260132R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.60999959707260132R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.60999959707260132R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.60999959707260132R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.60999959707260132R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.60999959707260132R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.60999959707260132R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.60999959707260132R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.60999959707260132R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.60999959707260132R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.60999959707260132R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.60999959707260132R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.71999984979629517R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.71999984979629517R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.68999928236007691R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.68999928236007691R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox3)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox5)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox6)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox7)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox8)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox9)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox10)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox11)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox12)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox13)
        Me.Table2.Body.SetCellContent(0, 22, Me.TextBox14)
        Me.Table2.Body.SetCellContent(0, 23, Me.TextBox15)
        Me.Table2.Body.SetCellContent(0, 24, Me.TextBox16)
        Me.Table2.Body.SetCellContent(0, 25, Me.TextBox17)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox18)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox19)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox20)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox21)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox22)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox23)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox24)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox25)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox26)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox27)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox28)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox29)
    End Sub
End Class
