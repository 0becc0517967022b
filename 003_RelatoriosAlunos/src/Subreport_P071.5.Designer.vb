Namespace Relatorios.Alunos
Partial Public Class Subreport_P071
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart6()

        ' 5 
        txtFI5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtFI5.StyleName = ""

        txtFIFJ5.Name = "txtFIFJ5"
        txtFIFJ5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        txtFIFJ5.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtFIFJ5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtFIFJ5.Style.Color = System.Drawing.Color.Black
        txtFIFJ5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtFIFJ5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtFIFJ5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtFIFJ5.StyleName = ""

        txtTempos5.Name = "txtTempos5"
        txtTempos5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        txtTempos5.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtTempos5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtTempos5.Style.Color = System.Drawing.Color.Black
        txtTempos5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtTempos5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtTempos5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtTempos5.StyleName = ""

        txtDisc5.Name = "txtDisc5"
        txtDisc5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9000004529953003R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        txtDisc5.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtDisc5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtDisc5.Style.Color = System.Drawing.Color.Black
        txtDisc5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        txtDisc5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtDisc5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtDisc5.StyleName = ""

        ' 6 
        TextBox68.Name = "TextBox68"
        TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox68.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox68.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox68.Style.Color = System.Drawing.Color.Black
        TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox68.Value = "FJ"

        TextBox74.Name = "TextBox74"
        TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox74.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox74.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox74.Style.Color = System.Drawing.Color.Black
        TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox74.Value = "FI"

        txtTituloFI_6.Name = "txtTituloFI_6"
        txtTituloFI_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        txtTituloFI_6.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtTituloFI_6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        txtTituloFI_6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        txtTituloFI_6.Style.Color = System.Drawing.Color.Black
        txtTituloFI_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtTituloFI_6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        txtTituloFI_6.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        txtTituloFI_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        txtTituloFI_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtTituloFI_6.StyleName = ""
        txtTituloFI_6.Value = ""

        TextBox66.Name = "TextBox66"
        TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        TextBox66.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox66.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox66.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox66.Style.Color = System.Drawing.Color.Black
        TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox66.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox66.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox66.StyleName = ""
        TextBox66.Value = "10% FJFI"

        TextBox28.Name = "TextBox28"
        TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox28.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox28.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox28.Style.Color = System.Drawing.Color.Black
        TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox28.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox28.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox28.StyleName = ""
        TextBox28.Value = "Tempos"

        TextBox80.Name = "TextBox80"
        TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox80.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox80.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox80.Style.Color = System.Drawing.Color.Black
        TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox80.Value = "FT"

        txtFI6.Name = "txtFI6"
        txtFI6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        txtFI6.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtFI6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtFI6.Style.Color = System.Drawing.Color.Black
        txtFI6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtFI6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtFI6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtFI6.StyleName = ""

        txtFIFJ6.Name = "txtFIFJ6"
        txtFIFJ6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        txtFIFJ6.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtFIFJ6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtFIFJ6.Style.Color = System.Drawing.Color.Black
        txtFIFJ6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtFIFJ6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtFIFJ6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtFIFJ6.StyleName = ""

        txtTempos6.Name = "txtTempos6"
        txtTempos6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        txtTempos6.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtTempos6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtTempos6.Style.Color = System.Drawing.Color.Black
        txtTempos6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtTempos6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtTempos6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtTempos6.StyleName = ""

        txtDisc6.Name = "txtDisc6"
        txtDisc6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9000004529953003R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        txtDisc6.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtDisc6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtDisc6.Style.Color = System.Drawing.Color.Black
        txtDisc6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        txtDisc6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtDisc6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtDisc6.StyleName = ""

        ' 7 
        TextBox84.Name = "TextBox84"
        TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox84.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox84.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox84.Style.Color = System.Drawing.Color.Black
        TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox84.Value = "FJ"

        TextBox90.Name = "TextBox90"
        TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox90.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox90.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox90.Style.Color = System.Drawing.Color.Black
        TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox90.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox90.Value = "FI"

        txtTituloFI_7.Name = "txtTituloFI_7"
        txtTituloFI_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        txtTituloFI_7.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtTituloFI_7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        txtTituloFI_7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        txtTituloFI_7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        txtTituloFI_7.Style.Color = System.Drawing.Color.Black
        txtTituloFI_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtTituloFI_7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        txtTituloFI_7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        txtTituloFI_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        txtTituloFI_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtTituloFI_7.StyleName = ""
        txtTituloFI_7.Value = ""

        TextBox73.Name = "TextBox73"
        TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        TextBox73.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox73.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox73.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox73.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox73.Style.Color = System.Drawing.Color.Black
        TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox73.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox73.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox73.StyleName = ""
        TextBox73.Value = "10% FJFI"

        TextBox39.Name = "TextBox39"
        TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox39.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox39.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox39.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox39.Style.Color = System.Drawing.Color.Black
        TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox39.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox39.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox39.StyleName = ""
        TextBox39.Value = "Tempos"

        TextBox96.Name = "TextBox96"
        TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox96.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox96.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox96.Style.Color = System.Drawing.Color.Black
        TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox96.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox96.Value = "FT"

        txtFI7.Name = "txtFI7"
        txtFI7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        txtFI7.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtFI7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtFI7.Style.Color = System.Drawing.Color.Black
        txtFI7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtFI7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtFI7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtFI7.StyleName = ""

        txtFIFJ7.Name = "txtFIFJ7"
        txtFIFJ7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        txtFIFJ7.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtFIFJ7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtFIFJ7.Style.Color = System.Drawing.Color.Black
        txtFIFJ7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtFIFJ7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtFIFJ7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtFIFJ7.StyleName = ""

        txtTempos7.Name = "txtTempos7"
        txtTempos7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        txtTempos7.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtTempos7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtTempos7.Style.Color = System.Drawing.Color.Black
        txtTempos7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtTempos7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtTempos7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtTempos7.StyleName = ""

        txtDisc7.Name = "txtDisc7"
        txtDisc7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9000004529953003R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        txtDisc7.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtDisc7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtDisc7.Style.Color = System.Drawing.Color.Black
        txtDisc7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        txtDisc7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtDisc7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtDisc7.StyleName = ""

        ' 8 
        TextBox100.Name = "TextBox100"
        TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox100.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox100.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox100.Style.Color = System.Drawing.Color.Black
        TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox100.Value = "FJ"

        TextBox106.Name = "TextBox106"
        TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox106.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox106.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox106.Style.Color = System.Drawing.Color.Black
        TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox106.Value = "FI"

        txtTituloFI_8.Name = "txtTituloFI_8"
        txtTituloFI_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        txtTituloFI_8.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtTituloFI_8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        txtTituloFI_8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        txtTituloFI_8.Style.Color = System.Drawing.Color.Black
        txtTituloFI_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtTituloFI_8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        txtTituloFI_8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        txtTituloFI_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        txtTituloFI_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtTituloFI_8.StyleName = ""
        txtTituloFI_8.Value = ""

        TextBox76.Name = "TextBox76"
        TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        TextBox76.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox76.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox76.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox76.Style.Color = System.Drawing.Color.Black
        TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox76.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox76.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox76.StyleName = ""
        TextBox76.Value = "10% FJFI"

        TextBox40.Name = "TextBox40"
        TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox40.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox40.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox40.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox40.Style.Color = System.Drawing.Color.Black
        TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox40.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox40.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox40.StyleName = ""
        TextBox40.Value = "Tempos"

        TextBox112.Name = "TextBox112"
        TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox112.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox112.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox112.Style.Color = System.Drawing.Color.Black
        TextBox112.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox112.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox112.Value = "FT"

        txtFI8.Name = "txtFI8"
        txtFI8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        txtFI8.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtFI8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtFI8.Style.Color = System.Drawing.Color.Black
        txtFI8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtFI8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtFI8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtFI8.StyleName = ""

        txtFIFJ8.Name = "txtFIFJ8"
        txtFIFJ8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        txtFIFJ8.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtFIFJ8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtFIFJ8.Style.Color = System.Drawing.Color.Black
        txtFIFJ8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtFIFJ8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtFIFJ8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtFIFJ8.StyleName = ""

        txtTempos8.Name = "txtTempos8"
        txtTempos8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        txtTempos8.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtTempos8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtTempos8.Style.Color = System.Drawing.Color.Black
        txtTempos8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtTempos8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtTempos8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtTempos8.StyleName = ""

        txtDisc8.Name = "txtDisc8"
        txtDisc8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9000004529953003R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        txtDisc8.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtDisc8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtDisc8.Style.Color = System.Drawing.Color.Black
        txtDisc8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        txtDisc8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtDisc8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtDisc8.StyleName = ""

        ' 9 
        TextBox116.Name = "TextBox116"
        TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox116.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox116.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox116.Style.Color = System.Drawing.Color.Black
        TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox116.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox116.Value = "FJ"

        TextBox122.Name = "TextBox122"
        TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox122.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox122.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox122.Style.Color = System.Drawing.Color.Black
        TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox122.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox122.Value = "FI"

        txtTituloFI_9.Name = "txtTituloFI_9"
        txtTituloFI_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        txtTituloFI_9.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtTituloFI_9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        txtTituloFI_9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        txtTituloFI_9.Style.Color = System.Drawing.Color.Black
        txtTituloFI_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtTituloFI_9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        txtTituloFI_9.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        txtTituloFI_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        txtTituloFI_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtTituloFI_9.StyleName = ""
        txtTituloFI_9.Value = ""

        TextBox82.Name = "TextBox82"
        TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        TextBox82.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox82.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox82.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox82.Style.Color = System.Drawing.Color.Black
        TextBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox82.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox82.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox82.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        TextBox82.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox82.StyleName = ""
        TextBox82.Value = "10% FJFI"

        TextBox41.Name = "TextBox41"
        TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox41.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox41.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox41.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox41.Style.Color = System.Drawing.Color.Black
        TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox41.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox41.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox41.StyleName = ""
        TextBox41.Value = "Tempos"

        TextBox128.Name = "TextBox128"
        TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox128.Style.Color = System.Drawing.Color.Black
        TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox128.Value = "FT"

        txtFI9.Name = "txtFI9"
        txtFI9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5000002980232239R))
        txtFI9.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtFI9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtFI9.Style.Color = System.Drawing.Color.Black
        txtFI9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtFI9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtFI9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtFI9.StyleName = ""

        txtFIFJ9.Name = "txtFIFJ9"
        txtFIFJ9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        txtFIFJ9.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtFIFJ9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtFIFJ9.Style.Color = System.Drawing.Color.Black
        txtFIFJ9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtFIFJ9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtFIFJ9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtFIFJ9.StyleName = ""

        txtTempos9.Name = "txtTempos9"
        txtTempos9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        txtTempos9.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtTempos9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtTempos9.Style.Color = System.Drawing.Color.Black
        txtTempos9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtTempos9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtTempos9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtTempos9.StyleName = ""

        txtDisc9.Name = "txtDisc9"
        txtDisc9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9000017642974854R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        txtDisc9.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtDisc9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtDisc9.Style.Color = System.Drawing.Color.Black
        txtDisc9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        txtDisc9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtDisc9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtDisc9.StyleName = ""

        ' 10 
        TextBox132.Name = "TextBox132"
        TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox132.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox132.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox132.Style.Color = System.Drawing.Color.Black
        TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox132.Value = "FJ"

        TextBox138.Name = "TextBox138"
        TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox138.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox138.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox138.Style.Color = System.Drawing.Color.Black
        TextBox138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle

    End Sub

End Class
End Namespace
