Partial Class P71b
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart2()
        Me.txtTituloFI_14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_14.Style.Color = System.Drawing.Color.Navy
        Me.txtTituloFI_14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtTituloFI_14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.txtTituloFI_14.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.txtTituloFI_14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_14.StyleName = ""
        Me.txtTituloFI_14.Value = ""
        '
        'TextBox296
        '
        Me.TextBox296.Name = "TextBox296"
        Me.TextBox296.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox296.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox296.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox296.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox296.Style.Color = System.Drawing.Color.Navy
        Me.TextBox296.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox296.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox296.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox296.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox296.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox296.StyleName = ""
        Me.TextBox296.Value = "10% FJFI"
        '
        'TextBox297
        '
        Me.TextBox297.Name = "TextBox297"
        Me.TextBox297.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox297.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox297.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox297.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox297.Style.Color = System.Drawing.Color.Navy
        Me.TextBox297.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox297.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox297.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox297.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox297.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox297.StyleName = ""
        Me.TextBox297.Value = "Tempos"
        '
        'TextBox298
        '
        Me.TextBox298.Name = "TextBox298"
        Me.TextBox298.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox298.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox298.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox298.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox298.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox298.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox298.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox298.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox298.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox298.Value = "MR"
        '
        'TextBox302
        '
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R))
        Me.TextBox302.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox302.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox302.Style.Color = System.Drawing.Color.Black
        Me.TextBox302.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox302.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox302.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox302.Value = "FT"
        '
        'txtFI14
        '
        Me.txtFI14.Name = "txtFI14"
        Me.txtFI14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0500000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R))
        Me.txtFI14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFI14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFI14.Style.Color = System.Drawing.Color.Navy
        Me.txtFI14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtFI14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFI14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI14.StyleName = ""
        '
        'txtFIFJ14
        '
        Me.txtFIFJ14.Name = "txtFIFJ14"
        Me.txtFIFJ14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0500000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFIFJ14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFIFJ14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFIFJ14.Style.Color = System.Drawing.Color.Navy
        Me.txtFIFJ14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtFIFJ14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFIFJ14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ14.StyleName = ""
        '
        'txtTempos14
        '
        Me.txtTempos14.Name = "txtTempos14"
        Me.txtTempos14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0500000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTempos14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTempos14.Style.Color = System.Drawing.Color.Navy
        Me.txtTempos14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtTempos14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTempos14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos14.StyleName = ""
        '
        'txtDisc14
        '
        Me.txtDisc14.Name = "txtDisc14"
        Me.txtDisc14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.549999952316284R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc14.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtDisc14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDisc14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc14.StyleName = ""
        '
        'TextBox307
        '
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox307.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox307.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox307.Style.Color = System.Drawing.Color.Green
        Me.TextBox307.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox307.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox307.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox307.Value = "FJ"
        '
        'TextBox308
        '
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox308.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox308.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox308.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox308.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox308.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox308.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox308.Value = "FI"
        '
        'TextBox309
        '
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.49999967217445374R))
        Me.TextBox309.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox309.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox309.Style.Color = System.Drawing.Color.Green
        Me.TextBox309.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox309.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox309.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox309.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox309.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox309.Value = "MC"
        '
        'txtTituloFI_15
        '
        Me.txtTituloFI_15.Name = "txtTituloFI_15"
        Me.txtTituloFI_15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R))
        Me.txtTituloFI_15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTituloFI_15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_15.Style.Color = System.Drawing.Color.Navy
        Me.txtTituloFI_15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtTituloFI_15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.txtTituloFI_15.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.txtTituloFI_15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_15.StyleName = ""
        Me.txtTituloFI_15.Value = ""
        '
        'TextBox311
        '
        Me.TextBox311.Name = "TextBox311"
        Me.TextBox311.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox311.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox311.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox311.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox311.Style.Color = System.Drawing.Color.Navy
        Me.TextBox311.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox311.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox311.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox311.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox311.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox311.StyleName = ""
        Me.TextBox311.Value = "10% FJFI"
        '
        'TextBox312
        '
        Me.TextBox312.Name = "TextBox312"
        Me.TextBox312.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox312.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox312.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox312.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox312.Style.Color = System.Drawing.Color.Navy
        Me.TextBox312.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox312.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox312.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox312.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox312.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox312.StyleName = ""
        Me.TextBox312.Value = "Tempos"
        '
        'TextBox313
        '
        Me.TextBox313.Name = "TextBox313"
        Me.TextBox313.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox313.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox313.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox313.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox313.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox313.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox313.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox313.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox313.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox313.Value = "MR"
        '
        'TextBox317
        '
        Me.TextBox317.Name = "TextBox317"
        Me.TextBox317.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox317.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox317.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox317.Style.Color = System.Drawing.Color.Black
        Me.TextBox317.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox317.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox317.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox317.Value = "FT"
        '
        'txtFI15
        '
        Me.txtFI15.Name = "txtFI15"
        Me.txtFI15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R))
        Me.txtFI15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFI15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFI15.Style.Color = System.Drawing.Color.Navy
        Me.txtFI15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtFI15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFI15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI15.StyleName = ""
        '
        'txtFIFJ15
        '
        Me.txtFIFJ15.Name = "txtFIFJ15"
        Me.txtFIFJ15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFIFJ15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFIFJ15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFIFJ15.Style.Color = System.Drawing.Color.Navy
        Me.txtFIFJ15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtFIFJ15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFIFJ15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ15.StyleName = ""
        '
        'txtTempos15
        '
        Me.txtTempos15.Name = "txtTempos15"
        Me.txtTempos15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTempos15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTempos15.Style.Color = System.Drawing.Color.Navy
        Me.txtTempos15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtTempos15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTempos15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos15.StyleName = ""
        '
        'txtDisc15
        '
        Me.txtDisc15.Name = "txtDisc15"
        Me.txtDisc15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc15.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtDisc15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDisc15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc15.StyleName = ""
        '
        'TextBox323
        '
        Me.TextBox323.Name = "TextBox323"
        Me.TextBox323.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox323.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox323.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox323.Style.Color = System.Drawing.Color.Green
        Me.TextBox323.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox323.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox323.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox323.Value = "FJ"
        '
        'TextBox324
        '
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R))
        Me.TextBox324.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox324.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox324.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox324.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox324.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox324.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox324.Value = "FI"
        '
        'TextBox325
        '
        Me.TextBox325.Name = "TextBox325"
        Me.TextBox325.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox325.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox325.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox325.Style.Color = System.Drawing.Color.Green
        Me.TextBox325.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox325.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox325.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox325.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox325.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox325.Value = "MC"
        '
        'txtTituloFI_16
        '
        Me.txtTituloFI_16.Name = "txtTituloFI_16"
        Me.txtTituloFI_16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R))
        Me.txtTituloFI_16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTituloFI_16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTituloFI_16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_16.Style.Color = System.Drawing.Color.Navy
        Me.txtTituloFI_16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtTituloFI_16.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.txtTituloFI_16.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.txtTituloFI_16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_16.StyleName = ""
        Me.txtTituloFI_16.Value = ""
        '
        'TextBox327
        '
        Me.TextBox327.Name = "TextBox327"
        Me.TextBox327.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox327.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox327.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox327.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox327.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox327.Style.Color = System.Drawing.Color.Navy
        Me.TextBox327.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox327.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox327.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox327.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox327.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox327.StyleName = ""
        Me.TextBox327.Value = "10% FJFI"
        '
        'TextBox328
        '
        Me.TextBox328.Name = "TextBox328"
        Me.TextBox328.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox328.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox328.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox328.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox328.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox328.Style.Color = System.Drawing.Color.Navy
        Me.TextBox328.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox328.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox328.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox328.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox328.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox328.StyleName = ""
        Me.TextBox328.Value = "Tempos"
        '
        'TextBox329
        '
        Me.TextBox329.Name = "TextBox329"
        Me.TextBox329.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox329.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox329.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox329.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox329.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox329.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox329.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox329.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox329.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox329.Value = "MR"
        '
        'TextBox333
        '
        Me.TextBox333.Name = "TextBox333"
        Me.TextBox333.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox333.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox333.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox333.Style.Color = System.Drawing.Color.Black
        Me.TextBox333.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox333.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox333.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox333.Value = "FT"
        '
        'txtFI16
        '
        Me.txtFI16.Name = "txtFI16"
        Me.txtFI16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R))
        Me.txtFI16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFI16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFI16.Style.Color = System.Drawing.Color.Navy
        Me.txtFI16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtFI16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFI16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI16.StyleName = ""
        '
        'txtFIFJ16
        '
        Me.txtFIFJ16.Name = "txtFIFJ16"
        Me.txtFIFJ16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.txtFIFJ16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFIFJ16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFIFJ16.Style.Color = System.Drawing.Color.Navy
        Me.txtFIFJ16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtFIFJ16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFIFJ16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ16.StyleName = ""
        '
        'txtTempos16
        '
        Me.txtTempos16.Name = "txtTempos16"
        Me.txtTempos16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTempos16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTempos16.Style.Color = System.Drawing.Color.Navy
        Me.txtTempos16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtTempos16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTempos16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos16.StyleName = ""
        '
        'txtDisc16
        '
        Me.txtDisc16.Name = "txtDisc16"
        Me.txtDisc16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc16.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtDisc16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDisc16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc16.StyleName = ""
        '
        'TextBox338
        '
        Me.TextBox338.Name = "TextBox338"
        Me.TextBox338.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox338.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox338.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox338.Style.Color = System.Drawing.Color.Green
        Me.TextBox338.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox338.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox338.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox338.Value = "FJ"
        '
        'TextBox339
        '
        Me.TextBox339.Name = "TextBox339"
        Me.TextBox339.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999995827674866R))
        Me.TextBox339.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox339.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox339.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox339.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox339.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox339.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox339.Value = "FI"
        '
        'TextBox340
        '
        Me.TextBox340.Name = "TextBox340"
        Me.TextBox340.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox340.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox340.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox340.Style.Color = System.Drawing.Color.Green
        Me.TextBox340.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox340.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox340.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox340.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox340.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox340.Value = "MC"
        '
        'txtTituloFI_17
        '
        Me.txtTituloFI_17.Name = "txtTituloFI_17"
        Me.txtTituloFI_17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R))
        Me.txtTituloFI_17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTituloFI_17.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_17.Style.Color = System.Drawing.Color.Navy
        Me.txtTituloFI_17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtTituloFI_17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.txtTituloFI_17.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.txtTituloFI_17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_17.StyleName = ""
        Me.txtTituloFI_17.Value = ""
        '
        'TextBox342
        '
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox342.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox342.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox342.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox342.Style.Color = System.Drawing.Color.Navy
        Me.TextBox342.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox342.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox342.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox342.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox342.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox342.StyleName = ""
        Me.TextBox342.Value = "10% FJFI"
        '
        'TextBox343
        '
        Me.TextBox343.Name = "TextBox343"
        Me.TextBox343.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox343.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox343.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox343.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox343.Style.Color = System.Drawing.Color.Navy
        Me.TextBox343.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox343.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox343.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox343.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox343.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox343.StyleName = ""
        Me.TextBox343.Value = "Tempos"
        '
        'TextBox344
        '
        Me.TextBox344.Name = "TextBox344"
        Me.TextBox344.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox344.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox344.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox344.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox344.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox344.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox344.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox344.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox344.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox344.Value = "MR"
        '
        'TextBox349
        '
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox349.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox349.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox349.Style.Color = System.Drawing.Color.Black
        Me.TextBox349.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox349.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox349.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox349.Value = "FT"
        '
        'txtFI17
        '
        Me.txtFI17.Name = "txtFI17"
        Me.txtFI17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R))
        Me.txtFI17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFI17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFI17.Style.Color = System.Drawing.Color.Navy
        Me.txtFI17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtFI17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFI17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI17.StyleName = ""
        '
        'txtFIFJ17
        '
        Me.txtFIFJ17.Name = "txtFIFJ17"
        Me.txtFIFJ17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFIFJ17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFIFJ17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFIFJ17.Style.Color = System.Drawing.Color.Navy
        Me.txtFIFJ17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtFIFJ17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFIFJ17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ17.StyleName = ""
        '
        'txtTempos17
        '
        Me.txtTempos17.Name = "txtTempos17"
        Me.txtTempos17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtTempos17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTempos17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTempos17.Style.Color = System.Drawing.Color.Navy
        Me.txtTempos17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)

    End Sub
End Class
