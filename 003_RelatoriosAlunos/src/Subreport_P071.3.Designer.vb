Namespace Relatorios.Alunos
Partial Class Subreport_P071
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart3()
        '
        'TextBox368
        '
        Me.TextBox368.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox368.Style.Color = System.Drawing.Color.Black
        Me.TextBox368.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox368.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox368.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox368.Value = "FT"
        '
        'txtFI22
        '
        Me.txtFI22.Name = "txtFI22"
        Me.txtFI22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000004887580872R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFI22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFI22.Style.Color = System.Drawing.Color.Black
        Me.txtFI22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFI22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI22.StyleName = ""
        '
        'txtFIFJ22
        '
        Me.txtFIFJ22.Name = "txtFIFJ22"
        Me.txtFIFJ22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtFIFJ22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFIFJ22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFIFJ22.Style.Color = System.Drawing.Color.Black
        Me.txtFIFJ22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFIFJ22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ22.StyleName = ""
        '
        'txtTempos22
        '
        Me.txtTempos22.Name = "txtTempos22"
        Me.txtTempos22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtTempos22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTempos22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTempos22.Style.Color = System.Drawing.Color.Black
        Me.txtTempos22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTempos22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos22.StyleName = ""
        '
        'txtDisc22
        '
        Me.txtDisc22.Name = "txtDisc22"
        Me.txtDisc22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9000004529953003R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtDisc22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc22.Style.Color = System.Drawing.Color.Black
        Me.txtDisc22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc22.StyleName = ""
        '
        'TextBox373
        '
        Me.TextBox373.Name = "TextBox373"
        Me.TextBox373.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox373.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox373.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox373.Style.Color = System.Drawing.Color.Black
        Me.TextBox373.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox373.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox373.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox373.Value = "FJ"
        '
        'TextBox377
        '
        Me.TextBox377.Name = "TextBox377"
        Me.TextBox377.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox377.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox377.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox377.Style.Color = System.Drawing.Color.Black
        Me.TextBox377.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox377.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox377.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox377.Value = "FI"
        '
        'txtTituloFI_23
        '
        Me.txtTituloFI_23.Name = "txtTituloFI_23"
        Me.txtTituloFI_23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTituloFI_23.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_23.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_23.Style.Color = System.Drawing.Color.Black
        Me.txtTituloFI_23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTituloFI_23.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTituloFI_23.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTituloFI_23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTituloFI_23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_23.StyleName = ""
        Me.txtTituloFI_23.Value = ""
        '
        'TextBox184
        '
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox184.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox184.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox184.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox184.Style.Color = System.Drawing.Color.Black
        Me.TextBox184.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox184.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox184.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox184.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox184.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox184.StyleName = ""
        Me.TextBox184.Value = "10% FJFI"
        '
        'TextBox147
        '
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox147.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox147.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox147.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox147.Style.Color = System.Drawing.Color.Black
        Me.TextBox147.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox147.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox147.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox147.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox147.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox147.StyleName = ""
        Me.TextBox147.Value = "Tempos"
        '
        'TextBox381
        '
        Me.TextBox381.Name = "TextBox381"
        Me.TextBox381.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox381.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox381.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox381.Style.Color = System.Drawing.Color.Black
        Me.TextBox381.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox381.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox381.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox381.Value = "FT"
        '
        'txtFI23
        '
        Me.txtFI23.Name = "txtFI23"
        Me.txtFI23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000004887580872R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFI23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFI23.Style.Color = System.Drawing.Color.Black
        Me.txtFI23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFI23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI23.StyleName = ""
        '
        'txtFIFJ23
        '
        Me.txtFIFJ23.Name = "txtFIFJ23"
        Me.txtFIFJ23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFIFJ23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFIFJ23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFIFJ23.Style.Color = System.Drawing.Color.Black
        Me.txtFIFJ23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFIFJ23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ23.StyleName = ""
        '
        'txtTempos23
        '
        Me.txtTempos23.Name = "txtTempos23"
        Me.txtTempos23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtTempos23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTempos23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTempos23.Style.Color = System.Drawing.Color.Black
        Me.txtTempos23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTempos23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos23.StyleName = ""
        '
        'txtDisc23
        '
        Me.txtDisc23.Name = "txtDisc23"
        Me.txtDisc23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9000004529953003R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtDisc23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc23.Style.Color = System.Drawing.Color.Black
        Me.txtDisc23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc23.StyleName = ""
        '
        'TextBox386
        '
        Me.TextBox386.Name = "TextBox386"
        Me.TextBox386.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox386.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox386.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox386.Style.Color = System.Drawing.Color.Black
        Me.TextBox386.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox386.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox386.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox386.Value = "FJ"
        '
        'TextBox390
        '
        Me.TextBox390.Name = "TextBox390"
        Me.TextBox390.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox390.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox390.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox390.Style.Color = System.Drawing.Color.Black
        Me.TextBox390.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox390.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox390.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox390.Value = "FI"
        '
        'txtTituloFI_24
        '
        Me.txtTituloFI_24.Name = "txtTituloFI_24"
        Me.txtTituloFI_24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTituloFI_24.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_24.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_24.Style.Color = System.Drawing.Color.Black
        Me.txtTituloFI_24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTituloFI_24.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTituloFI_24.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTituloFI_24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTituloFI_24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_24.StyleName = ""
        Me.txtTituloFI_24.Value = ""
        '
        'TextBox185
        '
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox185.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.Color = System.Drawing.Color.Black
        Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox185.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox185.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox185.StyleName = ""
        Me.TextBox185.Value = "10% FJFI"
        '
        'TextBox148
        '
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox148.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox148.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox148.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox148.Style.Color = System.Drawing.Color.Black
        Me.TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox148.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox148.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox148.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox148.StyleName = ""
        Me.TextBox148.Value = "Tempos"
        '
        'TextBox394
        '
        Me.TextBox394.Name = "TextBox394"
        Me.TextBox394.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox394.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox394.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox394.Style.Color = System.Drawing.Color.Black
        Me.TextBox394.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox394.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox394.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox394.Value = "FT"
        '
        'txtFI24
        '
        Me.txtFI24.Name = "txtFI24"
        Me.txtFI24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000016212463379R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFI24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFI24.Style.Color = System.Drawing.Color.Black
        Me.txtFI24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFI24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI24.StyleName = ""
        '
        'txtFIFJ24
        '
        Me.txtFIFJ24.Name = "txtFIFJ24"
        Me.txtFIFJ24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtFIFJ24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFIFJ24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFIFJ24.Style.Color = System.Drawing.Color.Black
        Me.txtFIFJ24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFIFJ24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ24.StyleName = ""
        '
        'txtTempos24
        '
        Me.txtTempos24.Name = "txtTempos24"
        Me.txtTempos24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtTempos24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTempos24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTempos24.Style.Color = System.Drawing.Color.Black
        Me.txtTempos24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTempos24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos24.StyleName = ""
        '
        'txtDisc24
        '
        Me.txtDisc24.Name = "txtDisc24"
        Me.txtDisc24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9000017642974854R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtDisc24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc24.Style.Color = System.Drawing.Color.Black
        Me.txtDisc24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc24.StyleName = ""
        '
        'TextBox399
        '
        Me.TextBox399.Name = "TextBox399"
        Me.TextBox399.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox399.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox399.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox399.Style.Color = System.Drawing.Color.Black
        Me.TextBox399.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox399.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox399.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox399.Value = "FJ"
        '
        'TextBox403
        '
        Me.TextBox403.Name = "TextBox403"
        Me.TextBox403.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox403.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox403.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox403.Style.Color = System.Drawing.Color.Black
        Me.TextBox403.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox403.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox403.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox403.Value = "FI"
        '
        'txtTituloFI_25
        '
        Me.txtTituloFI_25.Name = "txtTituloFI_25"
        Me.txtTituloFI_25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTituloFI_25.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_25.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_25.Style.Color = System.Drawing.Color.Black
        Me.txtTituloFI_25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTituloFI_25.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTituloFI_25.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTituloFI_25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTituloFI_25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_25.StyleName = ""
        Me.txtTituloFI_25.Value = ""
        '
        'TextBox188
        '
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox188.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox188.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox188.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox188.Style.Color = System.Drawing.Color.Black
        Me.TextBox188.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox188.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox188.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox188.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox188.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox188.StyleName = ""
        Me.TextBox188.Value = "10% FJFI"
        '
        'TextBox149
        '
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox149.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox149.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox149.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox149.Style.Color = System.Drawing.Color.Black
        Me.TextBox149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox149.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox149.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox149.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox149.StyleName = ""
        Me.TextBox149.Value = "Tempos"
        '
        'TextBox407
        '
        Me.TextBox407.Name = "TextBox407"
        Me.TextBox407.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox407.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox407.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox407.Style.Color = System.Drawing.Color.Black
        Me.TextBox407.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox407.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox407.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox407.Value = "FT"
        '
        'txtFI25
        '
        Me.txtFI25.Name = "txtFI25"
        Me.txtFI25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000016212463379R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFI25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFI25.Style.Color = System.Drawing.Color.Black
        Me.txtFI25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFI25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI25.StyleName = ""
        '
        'txtFIFJ25
        '
        Me.txtFIFJ25.Name = "txtFIFJ25"
        Me.txtFIFJ25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.txtFIFJ25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFIFJ25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFIFJ25.Style.Color = System.Drawing.Color.Black
        Me.txtFIFJ25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFIFJ25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ25.StyleName = ""
        '
        'txtTempos25
        '
        Me.txtTempos25.Name = "txtTempos25"
        Me.txtTempos25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtTempos25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTempos25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTempos25.Style.Color = System.Drawing.Color.Black
        Me.txtTempos25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTempos25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos25.StyleName = ""
        '
        'txtDisc25
        '
        Me.txtDisc25.Name = "txtDisc25"
        Me.txtDisc25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.900001883506775R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtDisc25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc25.Style.Color = System.Drawing.Color.Black
        Me.txtDisc25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc25.StyleName = ""
        '
        'TextBox412
        '
        Me.TextBox412.Name = "TextBox412"
        Me.TextBox412.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox412.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox412.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox412.Style.Color = System.Drawing.Color.Black
        Me.TextBox412.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox412.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox412.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox412.Value = "FJ"
        '
        'TextBox416
        '
        Me.TextBox416.Name = "TextBox416"
        Me.TextBox416.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox416.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox416.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox416.Style.Color = System.Drawing.Color.Black
        Me.TextBox416.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox416.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox416.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox416.Value = "FI"
        '
        'txtTituloFI_26
        '
        Me.txtTituloFI_26.Name = "txtTituloFI_26"
        Me.txtTituloFI_26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTituloFI_26.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_26.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_26.Style.Color = System.Drawing.Color.Black
        Me.txtTituloFI_26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTituloFI_26.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTituloFI_26.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTituloFI_26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTituloFI_26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_26.StyleName = ""
        Me.txtTituloFI_26.Value = ""
        '
        'TextBox194
        '
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox194.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox194.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox194.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox194.Style.Color = System.Drawing.Color.Black
        Me.TextBox194.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox194.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox194.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox194.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox194.StyleName = ""
        Me.TextBox194.Value = "10% FJFI"
        '
        'TextBox152
        '
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox152.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox152.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox152.Style.Color = System.Drawing.Color.Black
        Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox152.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox152.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox152.StyleName = ""
        Me.TextBox152.Value = "Tempos"
        '
        'TextBox420
        '
        Me.TextBox420.Name = "TextBox420"
        Me.TextBox420.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox420.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox420.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox420.Style.Color = System.Drawing.Color.Black
        Me.TextBox420.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox420.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox420.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox420.Value = "FT"
        '
        'txtFI26
        '
        Me.txtFI26.Name = "txtFI26"
        Me.txtFI26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000016212463379R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFI26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFI26.Style.Color = System.Drawing.Color.Black
        Me.txtFI26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFI26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI26.StyleName = ""
        '
        'txtFIFJ26
        '
        Me.txtFIFJ26.Name = "txtFIFJ26"
        Me.txtFIFJ26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.txtFIFJ26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFIFJ26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFIFJ26.Style.Color = System.Drawing.Color.Black
        Me.txtFIFJ26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFIFJ26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ26.StyleName = ""
        '
        'txtTempos26
        '
        Me.txtTempos26.Name = "txtTempos26"
        Me.txtTempos26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtTempos26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTempos26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTempos26.Style.Color = System.Drawing.Color.Black
        Me.txtTempos26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTempos26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos26.StyleName = ""
        '
        'txtDisc26
        '
        Me.txtDisc26.Name = "txtDisc26"
        Me.txtDisc26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9000016450881958R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtDisc26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc26.Style.Color = System.Drawing.Color.Black
        Me.txtDisc26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc26.StyleName = ""
        '
        'TextBox425
        '
        Me.TextBox425.Name = "TextBox425"
        Me.TextBox425.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox425.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox425.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox425.Style.Color = System.Drawing.Color.Black
        Me.TextBox425.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox425.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox425.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox425.Value = "FJ"
        '
        'TextBox429
        '
        Me.TextBox429.Name = "TextBox429"
        Me.TextBox429.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox429.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox429.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox429.Style.Color = System.Drawing.Color.Black
        Me.TextBox429.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox429.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox429.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox429.Value = "FI"
        '
        'txtTituloFI_27
        '
        Me.txtTituloFI_27.Name = "txtTituloFI_27"
        Me.txtTituloFI_27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))

    End Sub

End Class
End Namespace
