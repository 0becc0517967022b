Namespace Relatorios.Alunos
Partial Public Class Subreport_P071
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart4()
        '
        'txtTituloFI_27
        '
        Me.txtTituloFI_27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTituloFI_27.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_27.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_27.Style.Color = System.Drawing.Color.Black
        Me.txtTituloFI_27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTituloFI_27.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTituloFI_27.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTituloFI_27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTituloFI_27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_27.StyleName = ""
        Me.txtTituloFI_27.Value = ""
        '
        'TextBox195
        '
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox195.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox195.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox195.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox195.Style.Color = System.Drawing.Color.Black
        Me.TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox195.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox195.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox195.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox195.StyleName = ""
        Me.TextBox195.Value = "10% FJFI"
        '
        'TextBox153
        '
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox153.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox153.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox153.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox153.Style.Color = System.Drawing.Color.Black
        Me.TextBox153.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox153.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox153.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox153.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox153.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox153.StyleName = ""
        Me.TextBox153.Value = "Tempos"
        '
        'TextBox433
        '
        Me.TextBox433.Name = "TextBox433"
        Me.TextBox433.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox433.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox433.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox433.Style.Color = System.Drawing.Color.Black
        Me.TextBox433.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox433.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox433.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox433.Value = "FT"
        '
        'txtFI27
        '
        Me.txtFI27.Name = "txtFI27"
        Me.txtFI27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800001323223114R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFI27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFI27.Style.Color = System.Drawing.Color.Black
        Me.txtFI27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFI27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI27.StyleName = ""
        '
        'txtFIFJ27
        '
        Me.txtFIFJ27.Name = "txtFIFJ27"
        Me.txtFIFJ27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFIFJ27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFIFJ27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFIFJ27.Style.Color = System.Drawing.Color.Black
        Me.txtFIFJ27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFIFJ27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ27.StyleName = ""
        '
        'txtTempos27
        '
        Me.txtTempos27.Name = "txtTempos27"
        Me.txtTempos27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtTempos27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTempos27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTempos27.Style.Color = System.Drawing.Color.Black
        Me.txtTempos27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTempos27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos27.StyleName = ""
        '
        'txtDisc27
        '
        Me.txtDisc27.Name = "txtDisc27"
        Me.txtDisc27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9000011682510376R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtDisc27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc27.Style.Color = System.Drawing.Color.Black
        Me.txtDisc27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc27.StyleName = ""
        '
        'TextBox438
        '
        Me.TextBox438.Name = "TextBox438"
        Me.TextBox438.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox438.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox438.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox438.Style.Color = System.Drawing.Color.Black
        Me.TextBox438.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox438.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox438.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox438.Value = "FJ"
        '
        'TextBox442
        '
        Me.TextBox442.Name = "TextBox442"
        Me.TextBox442.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox442.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox442.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox442.Style.Color = System.Drawing.Color.Black
        Me.TextBox442.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox442.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox442.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox442.Value = "FI"
        '
        'txtTituloFI_28
        '
        Me.txtTituloFI_28.Name = "txtTituloFI_28"
        Me.txtTituloFI_28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTituloFI_28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_28.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_28.Style.Color = System.Drawing.Color.Black
        Me.txtTituloFI_28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTituloFI_28.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTituloFI_28.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTituloFI_28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTituloFI_28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_28.StyleName = ""
        Me.txtTituloFI_28.Value = ""
        '
        'TextBox199
        '
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox199.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox199.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox199.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox199.Style.Color = System.Drawing.Color.Black
        Me.TextBox199.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox199.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox199.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox199.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox199.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox199.StyleName = ""
        Me.TextBox199.Value = "10% FJFI"
        '
        'TextBox156
        '
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox156.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox156.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox156.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox156.Style.Color = System.Drawing.Color.Black
        Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox156.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox156.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox156.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox156.StyleName = ""
        Me.TextBox156.Value = "Tempos"
        '
        'TextBox446
        '
        Me.TextBox446.Name = "TextBox446"
        Me.TextBox446.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox446.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox446.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox446.Style.Color = System.Drawing.Color.Black
        Me.TextBox446.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox446.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox446.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox446.Value = "FT"
        '
        'txtFI28
        '
        Me.txtFI28.Name = "txtFI28"
        Me.txtFI28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800001323223114R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFI28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFI28.Style.Color = System.Drawing.Color.Black
        Me.txtFI28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFI28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI28.StyleName = ""
        '
        'txtFIFJ28
        '
        Me.txtFIFJ28.Name = "txtFIFJ28"
        Me.txtFIFJ28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtFIFJ28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFIFJ28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFIFJ28.Style.Color = System.Drawing.Color.Black
        Me.txtFIFJ28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFIFJ28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ28.StyleName = ""
        '
        'txtTempos28
        '
        Me.txtTempos28.Name = "txtTempos28"
        Me.txtTempos28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtTempos28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTempos28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTempos28.Style.Color = System.Drawing.Color.Black
        Me.txtTempos28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTempos28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos28.StyleName = ""
        '
        'txtDisc28
        '
        Me.txtDisc28.Name = "txtDisc28"
        Me.txtDisc28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9000011682510376R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtDisc28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc28.Style.Color = System.Drawing.Color.Black
        Me.txtDisc28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc28.StyleName = ""
        '
        'TextBox451
        '
        Me.TextBox451.Name = "TextBox451"
        Me.TextBox451.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox451.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox451.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox451.Style.Color = System.Drawing.Color.Black
        Me.TextBox451.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox451.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox451.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox451.Value = "FJ"
        '
        'TextBox455
        '
        Me.TextBox455.Name = "TextBox455"
        Me.TextBox455.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox455.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox455.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox455.Style.Color = System.Drawing.Color.Black
        Me.TextBox455.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox455.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox455.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox455.Value = "FI"
        '
        'txtTituloFI_29
        '
        Me.txtTituloFI_29.Name = "txtTituloFI_29"
        Me.txtTituloFI_29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999995470046997R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTituloFI_29.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_29.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_29.Style.Color = System.Drawing.Color.Black
        Me.txtTituloFI_29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTituloFI_29.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTituloFI_29.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTituloFI_29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTituloFI_29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_29.StyleName = ""
        Me.txtTituloFI_29.Value = ""
        '
        'TextBox200
        '
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox200.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox200.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox200.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox200.Style.Color = System.Drawing.Color.Black
        Me.TextBox200.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox200.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox200.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox200.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox200.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox200.StyleName = ""
        Me.TextBox200.Value = "10% FJFI"
        '
        'TextBox162
        '
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox162.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox162.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox162.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox162.Style.Color = System.Drawing.Color.Black
        Me.TextBox162.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox162.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox162.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox162.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox162.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox162.StyleName = ""
        Me.TextBox162.Value = "Tempos"
        '
        'TextBox459
        '
        Me.TextBox459.Name = "TextBox459"
        Me.TextBox459.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox459.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox459.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox459.Style.Color = System.Drawing.Color.Black
        Me.TextBox459.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox459.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox459.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox459.Value = "FT"
        '
        'txtFI29
        '
        Me.txtFI29.Name = "txtFI29"
        Me.txtFI29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800001323223114R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFI29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFI29.Style.Color = System.Drawing.Color.Black
        Me.txtFI29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFI29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI29.StyleName = ""
        '
        'txtFIFJ29
        '
        Me.txtFIFJ29.Name = "txtFIFJ29"
        Me.txtFIFJ29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtFIFJ29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFIFJ29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFIFJ29.Style.Color = System.Drawing.Color.Black
        Me.txtFIFJ29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFIFJ29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ29.StyleName = ""
        '
        'txtTempos29
        '
        Me.txtTempos29.Name = "txtTempos29"
        Me.txtTempos29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtTempos29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTempos29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTempos29.Style.Color = System.Drawing.Color.Black
        Me.txtTempos29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTempos29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos29.StyleName = ""
        '
        'txtDisc29
        '
        Me.txtDisc29.Name = "txtDisc29"
        Me.txtDisc29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9000011682510376R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtDisc29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc29.Style.Color = System.Drawing.Color.Black
        Me.txtDisc29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc29.StyleName = ""
        '
        'TextBox464
        '
        Me.TextBox464.Name = "TextBox464"
        Me.TextBox464.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox464.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox464.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox464.Style.Color = System.Drawing.Color.Black
        Me.TextBox464.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox464.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox464.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox464.Value = "FJ"
        '
        'TextBox468
        '
        Me.TextBox468.Name = "TextBox468"
        Me.TextBox468.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox468.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox468.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox468.Style.Color = System.Drawing.Color.Black
        Me.TextBox468.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox468.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox468.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox468.Value = "FI"
        '
        'txtTituloFI_30
        '
        Me.txtTituloFI_30.Name = "txtTituloFI_30"
        Me.txtTituloFI_30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTituloFI_30.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_30.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_30.Style.Color = System.Drawing.Color.Black
        Me.txtTituloFI_30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTituloFI_30.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTituloFI_30.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTituloFI_30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTituloFI_30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_30.StyleName = ""
        Me.txtTituloFI_30.Value = ""
        '
        'TextBox201
        '
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox201.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox201.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox201.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox201.Style.Color = System.Drawing.Color.Black
        Me.TextBox201.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox201.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox201.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox201.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox201.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox201.StyleName = ""
        Me.TextBox201.Value = "10% FJFI"
        '
        'TextBox163
        '
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox163.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox163.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.Color = System.Drawing.Color.Black
        Me.TextBox163.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox163.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox163.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox163.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox163.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox163.StyleName = ""
        Me.TextBox163.Value = "Tempos"
        '
        'TextBox472
        '
        Me.TextBox472.Name = "TextBox472"
        Me.TextBox472.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox472.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox472.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox472.Style.Color = System.Drawing.Color.Black
        Me.TextBox472.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox472.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox472.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox472.Value = "FT"
        '
        'txtFI30
        '
        Me.txtFI30.Name = "txtFI30"
        Me.txtFI30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000004887580872R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFI30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFI30.Style.Color = System.Drawing.Color.Black
        Me.txtFI30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFI30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFI30.StyleName = ""
        '
        'txtFIFJ30
        '
        Me.txtFIFJ30.Name = "txtFIFJ30"
        Me.txtFIFJ30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtFIFJ30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFIFJ30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFIFJ30.Style.Color = System.Drawing.Color.Black
        Me.txtFIFJ30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFIFJ30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFIFJ30.StyleName = ""
        '
        'txtTempos30
        '
        Me.txtTempos30.Name = "txtTempos30"
        Me.txtTempos30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtTempos30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTempos30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTempos30.Style.Color = System.Drawing.Color.Black
        Me.txtTempos30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTempos30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTempos30.StyleName = ""
        '
        'txtDisc30
        '
        Me.txtDisc30.Name = "txtDisc30"
        Me.txtDisc30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9000004529953003R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtDisc30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc30.Style.Color = System.Drawing.Color.Black
        Me.txtDisc30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc30.StyleName = ""
        '
        'TextBox477
        '
        Me.TextBox477.Name = "TextBox477"
        Me.TextBox477.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox477.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox477.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox477.Style.Color = System.Drawing.Color.Black
        Me.TextBox477.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox477.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox477.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox477.Value = "FJ"
        '
        'TextBox478
        '
        Me.TextBox478.Name = "TextBox478"
        Me.TextBox478.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox478.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox478.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox478.Style.Color = System.Drawing.Color.Black
        Me.TextBox478.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox478.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox478.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox478.Value = "FI"
        '
        'TextBox479
        '
        Me.TextBox479.Name = "TextBox479"
        Me.TextBox479.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox479.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox479.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox479.Style.Color = System.Drawing.Color.Black
        Me.TextBox479.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox479.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox479.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox479.Value = "FT"
        '
        'TextBox480
        '
        Me.TextBox480.Name = "TextBox480"
        Me.TextBox480.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9000006914138794R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.TextBox480.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox480.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox480.Style.Color = System.Drawing.Color.Black
        Me.TextBox480.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox480.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox480.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox480.StyleName = ""
        Me.TextBox480.Value = "Total"
        '
        'TextBox481
        '
        Me.TextBox481.Name = "TextBox481"
        Me.TextBox481.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3439593315124512R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.TextBox481.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox481.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox481.Style.Color = System.Drawing.Color.Black
        Me.TextBox481.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox481.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox481.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox481.StyleName = ""
        Me.TextBox481.Value = "Nº Processo"
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.2499995231628418R), Telerik.Reporting.Drawing.Unit.Cm(2.4999997615814209R))
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Color = System.Drawing.Color.Black
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.StyleName = ""
        Me.TextBox16.Value = "NOME"
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Color = System.Drawing.Color.Black
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "FJ"
        '
        'TextBox38
        '
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox38.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.Color = System.Drawing.Color.Black
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "FI"
        '
        'txtTituloFI_1
        '
        Me.txtTituloFI_1.Name = "txtTituloFI_1"
        Me.txtTituloFI_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtTituloFI_1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTituloFI_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloFI_1.Style.Color = System.Drawing.Color.Black
    End Sub
End Class
End Namespace
