Partial Class P71b
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart4()
        '
        'TextBox406
        '
        Me.TextBox406.Name = "TextBox406"
        Me.TextBox406.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox406.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox406.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox406.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox406.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox406.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox406.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox406.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox406.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox406.Value = "MR"
        '
        'TextBox410
        '
        Me.TextBox410.Name = "TextBox410"
        Me.TextBox410.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox410.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox410.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox410.Style.Color = System.Drawing.Color.Black
        Me.TextBox410.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox410.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox410.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox410.Value = "FT"
        '
        'txtFI21
        '
        Me.txtFI21.Name = "txtFI21"
        Me.txtFI21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000023841857911R))
        Me.txtFI21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFI21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFI21.Style.Color = System.Drawing.Color.Navy
        Me.txtFI21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFI21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFI21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI21.StyleName = ""
        '
        'txtFIFJ21
        '
        Me.txtFIFJ21.Name = "txtFIFJ21"
        Me.txtFIFJ21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtFIFJ21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFIFJ21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFIFJ21.Style.Color = System.Drawing.Color.Navy
        Me.txtFIFJ21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFIFJ21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFIFJ21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ21.StyleName = ""
        '
        'txtTempos21
        '
        Me.txtTempos21.Name = "txtTempos21"
        Me.txtTempos21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTempos21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTempos21.Style.Color = System.Drawing.Color.Navy
        Me.txtTempos21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTempos21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTempos21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos21.StyleName = ""
        '
        'txtDisc21
        '
        Me.txtDisc21.Name = "txtDisc21"
        Me.txtDisc21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc21.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDisc21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc21.StyleName = ""
        '
        'TextBox415
        '
        Me.TextBox415.Name = "TextBox415"
        Me.TextBox415.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox415.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox415.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox415.Style.Color = System.Drawing.Color.Green
        Me.TextBox415.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox415.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox415.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox415.Value = "FJ"
        '
        'TextBox416
        '
        Me.TextBox416.Name = "TextBox416"
        Me.TextBox416.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R))
        Me.TextBox416.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox416.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox416.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox416.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox416.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox416.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox416.Value = "FI"
        '
        'TextBox417
        '
        Me.TextBox417.Name = "TextBox417"
        Me.TextBox417.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox417.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox417.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox417.Style.Color = System.Drawing.Color.Green
        Me.TextBox417.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox417.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox417.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox417.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox417.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox417.Value = "MC"
        '
        'txtTituloFI_22
        '
        Me.txtTituloFI_22.Name = "txtTituloFI_22"
        Me.txtTituloFI_22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000023841857911R))
        Me.txtTituloFI_22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTituloFI_22.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTituloFI_22.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTituloFI_22.Style.Color = System.Drawing.Color.Navy
        Me.txtTituloFI_22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTituloFI_22.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTituloFI_22.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTituloFI_22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_22.StyleName = ""
        Me.txtTituloFI_22.Value = ""
        '
        'TextBox419
        '
        Me.TextBox419.Name = "TextBox419"
        Me.TextBox419.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox419.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox419.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox419.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox419.Style.Color = System.Drawing.Color.Navy
        Me.TextBox419.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox419.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox419.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox419.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox419.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox419.StyleName = ""
        Me.TextBox419.Value = "10% FJFI"
        '
        'TextBox420
        '
        Me.TextBox420.Name = "TextBox420"
        Me.TextBox420.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox420.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox420.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox420.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox420.Style.Color = System.Drawing.Color.Navy
        Me.TextBox420.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox420.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox420.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox420.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox420.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox420.StyleName = ""
        Me.TextBox420.Value = "Tempos"
        '
        'TextBox421
        '
        Me.TextBox421.Name = "TextBox421"
        Me.TextBox421.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox421.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox421.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox421.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox421.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox421.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox421.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox421.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox421.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox421.Value = "MR"
        '
        'TextBox425
        '
        Me.TextBox425.Name = "TextBox425"
        Me.TextBox425.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R))
        Me.TextBox425.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox425.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox425.Style.Color = System.Drawing.Color.Black
        Me.TextBox425.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox425.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox425.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox425.Value = "FT"
        '
        'txtFI22
        '
        Me.txtFI22.Name = "txtFI22"
        Me.txtFI22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000023841857911R))
        Me.txtFI22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFI22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFI22.Style.Color = System.Drawing.Color.Navy
        Me.txtFI22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFI22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFI22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI22.StyleName = ""
        '
        'txtFIFJ22
        '
        Me.txtFIFJ22.Name = "txtFIFJ22"
        Me.txtFIFJ22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtFIFJ22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFIFJ22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFIFJ22.Style.Color = System.Drawing.Color.Navy
        Me.txtFIFJ22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFIFJ22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFIFJ22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ22.StyleName = ""
        '
        'txtTempos22
        '
        Me.txtTempos22.Name = "txtTempos22"
        Me.txtTempos22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTempos22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTempos22.Style.Color = System.Drawing.Color.Navy
        Me.txtTempos22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTempos22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTempos22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos22.StyleName = ""
        '
        'txtDisc22
        '
        Me.txtDisc22.Name = "txtDisc22"
        Me.txtDisc22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtDisc22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc22.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDisc22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc22.StyleName = ""
        '
        'TextBox430
        '
        Me.TextBox430.Name = "TextBox430"
        Me.TextBox430.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R))
        Me.TextBox430.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox430.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox430.Style.Color = System.Drawing.Color.Green
        Me.TextBox430.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox430.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox430.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox430.Value = "FJ"
        '
        'TextBox431
        '
        Me.TextBox431.Name = "TextBox431"
        Me.TextBox431.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox431.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox431.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox431.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox431.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox431.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox431.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox431.Value = "FI"
        '
        'TextBox432
        '
        Me.TextBox432.Name = "TextBox432"
        Me.TextBox432.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox432.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox432.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox432.Style.Color = System.Drawing.Color.Green
        Me.TextBox432.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox432.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox432.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox432.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox432.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox432.Value = "MC"
        '
        'txtTituloFI_23
        '
        Me.txtTituloFI_23.Name = "txtTituloFI_23"
        Me.txtTituloFI_23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000011920928955R))
        Me.txtTituloFI_23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTituloFI_23.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTituloFI_23.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTituloFI_23.Style.Color = System.Drawing.Color.Navy
        Me.txtTituloFI_23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTituloFI_23.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTituloFI_23.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTituloFI_23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_23.StyleName = ""
        Me.txtTituloFI_23.Value = ""
        '
        'TextBox434
        '
        Me.TextBox434.Name = "TextBox434"
        Me.TextBox434.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox434.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox434.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox434.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox434.Style.Color = System.Drawing.Color.Navy
        Me.TextBox434.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox434.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox434.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox434.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox434.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox434.StyleName = ""
        Me.TextBox434.Value = "10% FJFI"
        '
        'TextBox435
        '
        Me.TextBox435.Name = "TextBox435"
        Me.TextBox435.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox435.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox435.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox435.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox435.Style.Color = System.Drawing.Color.Navy
        Me.TextBox435.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox435.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox435.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox435.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox435.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox435.StyleName = ""
        Me.TextBox435.Value = "Tempos"
        '
        'TextBox436
        '
        Me.TextBox436.Name = "TextBox436"
        Me.TextBox436.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox436.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox436.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox436.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox436.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox436.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox436.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox436.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox436.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox436.Value = "MR"
        '
        'TextBox440
        '
        Me.TextBox440.Name = "TextBox440"
        Me.TextBox440.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R))
        Me.TextBox440.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox440.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox440.Style.Color = System.Drawing.Color.Black
        Me.TextBox440.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox440.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox440.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox440.Value = "FT"
        '
        'txtFI23
        '
        Me.txtFI23.Name = "txtFI23"
        Me.txtFI23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000023841857911R))
        Me.txtFI23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFI23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFI23.Style.Color = System.Drawing.Color.Navy
        Me.txtFI23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFI23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFI23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI23.StyleName = ""
        '
        'txtFIFJ23
        '
        Me.txtFIFJ23.Name = "txtFIFJ23"
        Me.txtFIFJ23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtFIFJ23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFIFJ23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFIFJ23.Style.Color = System.Drawing.Color.Navy
        Me.txtFIFJ23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFIFJ23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFIFJ23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ23.StyleName = ""
        '
        'txtTempos23
        '
        Me.txtTempos23.Name = "txtTempos23"
        Me.txtTempos23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.txtTempos23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTempos23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTempos23.Style.Color = System.Drawing.Color.Navy
        Me.txtTempos23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTempos23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTempos23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos23.StyleName = ""
        '
        'txtDisc23
        '
        Me.txtDisc23.Name = "txtDisc23"
        Me.txtDisc23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc23.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDisc23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc23.StyleName = ""
        '
        'TextBox445
        '
        Me.TextBox445.Name = "TextBox445"
        Me.TextBox445.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R))
        Me.TextBox445.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox445.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox445.Style.Color = System.Drawing.Color.Green
        Me.TextBox445.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox445.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox445.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox445.Value = "FJ"
        '
        'TextBox446
        '
        Me.TextBox446.Name = "TextBox446"
        Me.TextBox446.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox446.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox446.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox446.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox446.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox446.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox446.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox446.Value = "FI"
        '
        'TextBox447
        '
        Me.TextBox447.Name = "TextBox447"
        Me.TextBox447.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox447.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox447.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox447.Style.Color = System.Drawing.Color.Green
        Me.TextBox447.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox447.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox447.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox447.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox447.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox447.Value = "MC"
        '
        'txtTituloFI_24
        '
        Me.txtTituloFI_24.Name = "txtTituloFI_24"
        Me.txtTituloFI_24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtTituloFI_24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTituloFI_24.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTituloFI_24.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTituloFI_24.Style.Color = System.Drawing.Color.Navy
        Me.txtTituloFI_24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTituloFI_24.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTituloFI_24.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTituloFI_24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_24.StyleName = ""
        Me.txtTituloFI_24.Value = ""
        '
        'TextBox449
        '
        Me.TextBox449.Name = "TextBox449"
        Me.TextBox449.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox449.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox449.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox449.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox449.Style.Color = System.Drawing.Color.Navy
        Me.TextBox449.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox449.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox449.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox449.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox449.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox449.StyleName = ""
        Me.TextBox449.Value = "10% FJFI"
        '
        'TextBox450
        '
        Me.TextBox450.Name = "TextBox450"
        Me.TextBox450.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox450.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox450.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox450.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox450.Style.Color = System.Drawing.Color.Navy
        Me.TextBox450.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox450.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox450.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox450.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox450.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox450.StyleName = ""
        Me.TextBox450.Value = "Tempos"
        '
        'TextBox451
        '
        Me.TextBox451.Name = "TextBox451"
        Me.TextBox451.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox451.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox451.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox451.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox451.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox451.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox451.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox451.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox451.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox451.Value = "MR"
        '
        'TextBox455
        '
        Me.TextBox455.Name = "TextBox455"
        Me.TextBox455.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox455.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox455.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox455.Style.Color = System.Drawing.Color.Black
        Me.TextBox455.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox455.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox455.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox455.Value = "FT"
        '
        'txtFI24
        '
        Me.txtFI24.Name = "txtFI24"
        Me.txtFI24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtFI24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFI24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFI24.Style.Color = System.Drawing.Color.Navy
        Me.txtFI24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFI24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFI24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI24.StyleName = ""
        '
        'txtFIFJ24
        '
        Me.txtFIFJ24.Name = "txtFIFJ24"
        Me.txtFIFJ24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFIFJ24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFIFJ24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFIFJ24.Style.Color = System.Drawing.Color.Navy
        Me.txtFIFJ24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFIFJ24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFIFJ24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ24.StyleName = ""
        '
        'txtTempos24
        '
        Me.txtTempos24.Name = "txtTempos24"
        Me.txtTempos24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtTempos24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTempos24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTempos24.Style.Color = System.Drawing.Color.Navy
        Me.txtTempos24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTempos24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTempos24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos24.StyleName = ""
        '
        'txtDisc24
        '
        Me.txtDisc24.Name = "txtDisc24"
        Me.txtDisc24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5000007152557373R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc24.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDisc24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc24.StyleName = ""
        '
        'TextBox460
        '
        Me.TextBox460.Name = "TextBox460"
        Me.TextBox460.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R))
        Me.TextBox460.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox460.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox460.Style.Color = System.Drawing.Color.Green
        Me.TextBox460.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox460.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox460.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox460.Value = "FJ"
        '
        'TextBox461
        '
        Me.TextBox461.Name = "TextBox461"
        Me.TextBox461.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R))
        Me.TextBox461.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox461.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox461.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox461.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox461.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox461.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox461.Value = "FI"
        '
        'TextBox462
        '
        Me.TextBox462.Name = "TextBox462"
        Me.TextBox462.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox462.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox462.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox462.Style.Color = System.Drawing.Color.Green
        Me.TextBox462.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    End Sub

End Class
