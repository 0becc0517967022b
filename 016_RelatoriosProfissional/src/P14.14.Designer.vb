Partial Class P14
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart15()
        Dim pointU1 As Telerik.Reporting.Drawing.PointU
        Dim sizeU4 As Telerik.Reporting.Drawing.SizeU
        Dim pointU2 As Telerik.Reporting.Drawing.PointU
        Dim sizeU7 As Telerik.Reporting.Drawing.SizeU
        Dim pointU3 As Telerik.Reporting.Drawing.PointU
        Dim sizeU10 As Telerik.Reporting.Drawing.SizeU
        Dim pointU4 As Telerik.Reporting.Drawing.PointU
        Dim sizeU13 As Telerik.Reporting.Drawing.SizeU
        Dim pointU5 As Telerik.Reporting.Drawing.PointU
        Dim sizeU16 As Telerik.Reporting.Drawing.SizeU
        Dim pointU6 As Telerik.Reporting.Drawing.PointU
        Dim sizeU19 As Telerik.Reporting.Drawing.SizeU
        Dim pointU7 As Telerik.Reporting.Drawing.PointU
        Dim sizeU22 As Telerik.Reporting.Drawing.SizeU
        Dim pointU8 As Telerik.Reporting.Drawing.PointU
        Dim sizeU25 As Telerik.Reporting.Drawing.SizeU
        Dim pointU9 As Telerik.Reporting.Drawing.PointU
        Dim sizeU28 As Telerik.Reporting.Drawing.SizeU
        Dim pointU10 As Telerik.Reporting.Drawing.PointU
        Dim sizeU31 As Telerik.Reporting.Drawing.SizeU
        Dim pointU11 As Telerik.Reporting.Drawing.PointU
        Dim sizeU34 As Telerik.Reporting.Drawing.SizeU
        Dim pointU12 As Telerik.Reporting.Drawing.PointU
        Dim sizeU37 As Telerik.Reporting.Drawing.SizeU
        Dim pointU13 As Telerik.Reporting.Drawing.PointU
        Dim sizeU40 As Telerik.Reporting.Drawing.SizeU
        Dim pointU14 As Telerik.Reporting.Drawing.PointU
        Dim sizeU43 As Telerik.Reporting.Drawing.SizeU
        Dim pointU15 As Telerik.Reporting.Drawing.PointU
        Dim sizeU46 As Telerik.Reporting.Drawing.SizeU
        Dim pointU16 As Telerik.Reporting.Drawing.PointU
        Dim sizeU49 As Telerik.Reporting.Drawing.SizeU
        Dim pointU17 As Telerik.Reporting.Drawing.PointU
        Dim sizeU52 As Telerik.Reporting.Drawing.SizeU
        Dim pointU18 As Telerik.Reporting.Drawing.PointU
        Dim sizeU55 As Telerik.Reporting.Drawing.SizeU
        Dim pointU19 As Telerik.Reporting.Drawing.PointU
        Dim sizeU58 As Telerik.Reporting.Drawing.SizeU
        Dim pointU20 As Telerik.Reporting.Drawing.PointU
        Dim sizeU61 As Telerik.Reporting.Drawing.SizeU
        Dim pointU21 As Telerik.Reporting.Drawing.PointU
        Dim sizeU64 As Telerik.Reporting.Drawing.SizeU
        Dim pointU22 As Telerik.Reporting.Drawing.PointU
        Dim sizeU67 As Telerik.Reporting.Drawing.SizeU
        Dim pointU23 As Telerik.Reporting.Drawing.PointU
        Dim sizeU70 As Telerik.Reporting.Drawing.SizeU
        Dim pointU24 As Telerik.Reporting.Drawing.PointU
        Dim sizeU73 As Telerik.Reporting.Drawing.SizeU
        Dim pointU25 As Telerik.Reporting.Drawing.PointU
        Dim sizeU76 As Telerik.Reporting.Drawing.SizeU
        Dim pointU26 As Telerik.Reporting.Drawing.PointU
        Dim sizeU79 As Telerik.Reporting.Drawing.SizeU
        Dim pointU27 As Telerik.Reporting.Drawing.PointU
        Dim sizeU82 As Telerik.Reporting.Drawing.SizeU
        Dim pointU28 As Telerik.Reporting.Drawing.PointU
        Dim sizeU85 As Telerik.Reporting.Drawing.SizeU
        Dim pointU29 As Telerik.Reporting.Drawing.PointU
        Dim sizeU88 As Telerik.Reporting.Drawing.SizeU
        Dim pointU30 As Telerik.Reporting.Drawing.PointU
        Dim sizeU91 As Telerik.Reporting.Drawing.SizeU
        Dim pointU31 As Telerik.Reporting.Drawing.PointU
        Dim sizeU94 As Telerik.Reporting.Drawing.SizeU
        Dim pointU32 As Telerik.Reporting.Drawing.PointU
        Dim sizeU97 As Telerik.Reporting.Drawing.SizeU
        Dim pointU33 As Telerik.Reporting.Drawing.PointU
        Dim sizeU100 As Telerik.Reporting.Drawing.SizeU
        '
        'txtMod_4_4
        '
        Me.txtMod_4_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtMod_4_4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_4.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_4.Style.Font.Bold = True
        Me.txtMod_4_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_4.StyleName = ""
        Me.txtMod_4_4.Value = ""
        '
        'txtMod_4_5
        '
        Me.txtMod_4_5.Docking = Telerik.Reporting.DockingStyle.Left
        pointU1.X = Telerik.Reporting.Drawing.Unit.Cm(7.390000343322754R)
        pointU1.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_5.Location = pointU1
        Me.txtMod_4_5.Name = "txtMod_4_5"
        sizeU4.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU4.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_5.Size = sizeU4
        Me.txtMod_4_5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_5.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_5.Style.Font.Bold = True
        Me.txtMod_4_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_5.StyleName = ""
        Me.txtMod_4_5.Value = ""
        '
        'txtMod_4_6
        '
        Me.txtMod_4_6.Docking = Telerik.Reporting.DockingStyle.Left
        pointU2.X = Telerik.Reporting.Drawing.Unit.Cm(8.130000114440918R)
        pointU2.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_6.Location = pointU2
        Me.txtMod_4_6.Name = "txtMod_4_6"
        sizeU7.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU7.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_6.Size = sizeU7
        Me.txtMod_4_6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_6.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_6.Style.Font.Bold = True
        Me.txtMod_4_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_6.StyleName = ""
        Me.txtMod_4_6.Value = ""
        '
        'txtMod_4_7
        '
        Me.txtMod_4_7.Docking = Telerik.Reporting.DockingStyle.Left
        pointU3.X = Telerik.Reporting.Drawing.Unit.Cm(8.869999885559082R)
        pointU3.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_7.Location = pointU3
        Me.txtMod_4_7.Name = "txtMod_4_7"
        sizeU10.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU10.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_7.Size = sizeU10
        Me.txtMod_4_7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_7.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_7.Style.Font.Bold = True
        Me.txtMod_4_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_7.StyleName = ""
        Me.txtMod_4_7.Value = ""
        '
        'txtMod_4_8
        '
        Me.txtMod_4_8.Docking = Telerik.Reporting.DockingStyle.Left
        pointU4.X = Telerik.Reporting.Drawing.Unit.Cm(9.609999656677246R)
        pointU4.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_8.Location = pointU4
        Me.txtMod_4_8.Name = "txtMod_4_8"
        sizeU13.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU13.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_8.Size = sizeU13
        Me.txtMod_4_8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_8.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_8.Style.Font.Bold = True
        Me.txtMod_4_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_8.StyleName = ""
        Me.txtMod_4_8.Value = ""
        '
        'txtMod_4_9
        '
        Me.txtMod_4_9.Docking = Telerik.Reporting.DockingStyle.Left
        pointU5.X = Telerik.Reporting.Drawing.Unit.Cm(10.350000381469727R)
        pointU5.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_9.Location = pointU5
        Me.txtMod_4_9.Name = "txtMod_4_9"
        sizeU16.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU16.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_9.Size = sizeU16
        Me.txtMod_4_9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_9.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_9.Style.Font.Bold = True
        Me.txtMod_4_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_9.StyleName = ""
        Me.txtMod_4_9.Value = ""
        '
        'txtMod_4_10
        '
        Me.txtMod_4_10.Docking = Telerik.Reporting.DockingStyle.Left
        pointU6.X = Telerik.Reporting.Drawing.Unit.Cm(11.09000015258789R)
        pointU6.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_10.Location = pointU6
        Me.txtMod_4_10.Name = "txtMod_4_10"
        sizeU19.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU19.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_10.Size = sizeU19
        Me.txtMod_4_10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_10.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_10.Style.Font.Bold = True
        Me.txtMod_4_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_10.StyleName = ""
        Me.txtMod_4_10.Value = ""
        '
        'txtMod_4_11
        '
        Me.txtMod_4_11.Docking = Telerik.Reporting.DockingStyle.Left
        pointU7.X = Telerik.Reporting.Drawing.Unit.Cm(11.829999923706055R)
        pointU7.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_11.Location = pointU7
        Me.txtMod_4_11.Name = "txtMod_4_11"
        sizeU22.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU22.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_11.Size = sizeU22
        Me.txtMod_4_11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_11.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_11.Style.Font.Bold = True
        Me.txtMod_4_11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_11.StyleName = ""
        Me.txtMod_4_11.Value = ""
        '
        'txtMod_4_12
        '
        Me.txtMod_4_12.Docking = Telerik.Reporting.DockingStyle.Left
        pointU8.X = Telerik.Reporting.Drawing.Unit.Cm(12.569999694824219R)
        pointU8.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_12.Location = pointU8
        Me.txtMod_4_12.Name = "txtMod_4_12"
        sizeU25.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU25.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_12.Size = sizeU25
        Me.txtMod_4_12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_12.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_12.Style.Font.Bold = True
        Me.txtMod_4_12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_12.StyleName = ""
        Me.txtMod_4_12.Value = ""
        '
        'txtMod_4_13
        '
        Me.txtMod_4_13.Docking = Telerik.Reporting.DockingStyle.Left
        pointU9.X = Telerik.Reporting.Drawing.Unit.Cm(13.309999465942383R)
        pointU9.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_13.Location = pointU9
        Me.txtMod_4_13.Name = "txtMod_4_13"
        sizeU28.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU28.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_13.Size = sizeU28
        Me.txtMod_4_13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_13.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_13.Style.Font.Bold = True
        Me.txtMod_4_13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_13.StyleName = ""
        Me.txtMod_4_13.Value = ""
        '
        'txtMod_4_14
        '
        Me.txtMod_4_14.Docking = Telerik.Reporting.DockingStyle.Left
        pointU10.X = Telerik.Reporting.Drawing.Unit.Cm(14.050000190734863R)
        pointU10.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_14.Location = pointU10
        Me.txtMod_4_14.Name = "txtMod_4_14"
        sizeU31.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU31.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_14.Size = sizeU31
        Me.txtMod_4_14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_14.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_14.Style.Font.Bold = True
        Me.txtMod_4_14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_14.StyleName = ""
        Me.txtMod_4_14.Value = ""
        '
        'txtMod_4_15
        '
        Me.txtMod_4_15.Docking = Telerik.Reporting.DockingStyle.Left
        pointU11.X = Telerik.Reporting.Drawing.Unit.Cm(14.789999961853027R)
        pointU11.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_15.Location = pointU11
        Me.txtMod_4_15.Name = "txtMod_4_15"
        sizeU34.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU34.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_15.Size = sizeU34
        Me.txtMod_4_15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_15.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_15.Style.Font.Bold = True
        Me.txtMod_4_15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_15.StyleName = ""
        Me.txtMod_4_15.Value = ""
        '
        'txtMod_4_16
        '
        Me.txtMod_4_16.Docking = Telerik.Reporting.DockingStyle.Left
        pointU12.X = Telerik.Reporting.Drawing.Unit.Cm(15.529999732971191R)
        pointU12.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_16.Location = pointU12
        Me.txtMod_4_16.Name = "txtMod_4_16"
        sizeU37.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU37.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_16.Size = sizeU37
        Me.txtMod_4_16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_16.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_16.Style.Font.Bold = True
        Me.txtMod_4_16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_16.StyleName = ""
        Me.txtMod_4_16.Value = ""
        '
        'txtMod_4_17
        '
        Me.txtMod_4_17.Docking = Telerik.Reporting.DockingStyle.Left
        pointU13.X = Telerik.Reporting.Drawing.Unit.Cm(16.270000457763672R)
        pointU13.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_17.Location = pointU13
        Me.txtMod_4_17.Name = "txtMod_4_17"
        sizeU40.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU40.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_17.Size = sizeU40
        Me.txtMod_4_17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_17.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_17.Style.Font.Bold = True
        Me.txtMod_4_17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_17.StyleName = ""
        Me.txtMod_4_17.Value = ""
        '
        'txtMod_4_18
        '
        Me.txtMod_4_18.Docking = Telerik.Reporting.DockingStyle.Left
        pointU14.X = Telerik.Reporting.Drawing.Unit.Cm(17.010000228881836R)
        pointU14.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_18.Location = pointU14
        Me.txtMod_4_18.Name = "txtMod_4_18"
        sizeU43.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU43.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_18.Size = sizeU43
        Me.txtMod_4_18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_18.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_18.Style.Font.Bold = True
        Me.txtMod_4_18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_18.StyleName = ""
        Me.txtMod_4_18.Value = ""
        '
        'txtMod_4_19
        '
        Me.txtMod_4_19.Docking = Telerik.Reporting.DockingStyle.Left
        pointU15.X = Telerik.Reporting.Drawing.Unit.Cm(17.75R)
        pointU15.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_19.Location = pointU15
        Me.txtMod_4_19.Name = "txtMod_4_19"
        sizeU46.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU46.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_19.Size = sizeU46
        Me.txtMod_4_19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_19.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_19.Style.Font.Bold = True
        Me.txtMod_4_19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_19.StyleName = ""
        Me.txtMod_4_19.Value = ""
        '
        'txtMod_4_20
        '
        Me.txtMod_4_20.Docking = Telerik.Reporting.DockingStyle.Left
        pointU16.X = Telerik.Reporting.Drawing.Unit.Cm(18.489999771118164R)
        pointU16.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_20.Location = pointU16
        Me.txtMod_4_20.Name = "txtMod_4_20"
        sizeU49.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU49.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_20.Size = sizeU49
        Me.txtMod_4_20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_20.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_20.Style.Font.Bold = True
        Me.txtMod_4_20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_20.StyleName = ""
        Me.txtMod_4_20.Value = ""
        '
        'txtMod_4_21
        '
        Me.txtMod_4_21.Docking = Telerik.Reporting.DockingStyle.Left
        pointU17.X = Telerik.Reporting.Drawing.Unit.Cm(19.229999542236328R)
        pointU17.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_21.Location = pointU17
        Me.txtMod_4_21.Name = "txtMod_4_21"
        sizeU52.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU52.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_21.Size = sizeU52
        Me.txtMod_4_21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_21.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_21.Style.Font.Bold = True
        Me.txtMod_4_21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_21.StyleName = ""
        Me.txtMod_4_21.Value = ""
        '
        'txtMod_4_22
        '
        Me.txtMod_4_22.Docking = Telerik.Reporting.DockingStyle.Left
        pointU18.X = Telerik.Reporting.Drawing.Unit.Cm(19.969999313354492R)
        pointU18.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_22.Location = pointU18
        Me.txtMod_4_22.Name = "txtMod_4_22"
        sizeU55.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU55.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_22.Size = sizeU55
        Me.txtMod_4_22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_22.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_22.Style.Font.Bold = True
        Me.txtMod_4_22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_22.StyleName = ""
        Me.txtMod_4_22.Value = ""
        '
        'txtMod_4_23
        '
        Me.txtMod_4_23.Docking = Telerik.Reporting.DockingStyle.Left
        pointU19.X = Telerik.Reporting.Drawing.Unit.Cm(20.709999084472656R)
        pointU19.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_23.Location = pointU19
        Me.txtMod_4_23.Name = "txtMod_4_23"
        sizeU58.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU58.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_23.Size = sizeU58
        Me.txtMod_4_23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_23.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_23.Style.Font.Bold = True
        Me.txtMod_4_23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_23.StyleName = ""
        Me.txtMod_4_23.Value = ""
        '
        'txtMod_4_24
        '
        Me.txtMod_4_24.Docking = Telerik.Reporting.DockingStyle.Left
        pointU20.X = Telerik.Reporting.Drawing.Unit.Cm(21.44999885559082R)
        pointU20.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_24.Location = pointU20
        Me.txtMod_4_24.Name = "txtMod_4_24"
        sizeU61.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU61.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_24.Size = sizeU61
        Me.txtMod_4_24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_24.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_24.Style.Font.Bold = True
        Me.txtMod_4_24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_24.StyleName = ""
        Me.txtMod_4_24.Value = ""
        '
        'txtMod_4_25
        '
        Me.txtMod_4_25.Docking = Telerik.Reporting.DockingStyle.Left
        pointU21.X = Telerik.Reporting.Drawing.Unit.Cm(22.189998626708984R)
        pointU21.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_25.Location = pointU21
        Me.txtMod_4_25.Name = "txtMod_4_25"
        sizeU64.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU64.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_25.Size = sizeU64
        Me.txtMod_4_25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_25.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_25.Style.Font.Bold = True
        Me.txtMod_4_25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_25.StyleName = ""
        Me.txtMod_4_25.Value = ""
        '
        'txtMod_4_26
        '
        Me.txtMod_4_26.Docking = Telerik.Reporting.DockingStyle.Left
        pointU22.X = Telerik.Reporting.Drawing.Unit.Cm(22.92999839782715R)
        pointU22.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_26.Location = pointU22
        Me.txtMod_4_26.Name = "txtMod_4_26"
        sizeU67.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU67.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_26.Size = sizeU67
        Me.txtMod_4_26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_26.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_26.Style.Font.Bold = True
        Me.txtMod_4_26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_26.StyleName = ""
        Me.txtMod_4_26.Value = ""
        '
        'txtMod_4_27
        '
        Me.txtMod_4_27.Docking = Telerik.Reporting.DockingStyle.Left
        pointU23.X = Telerik.Reporting.Drawing.Unit.Cm(23.669998168945312R)
        pointU23.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_27.Location = pointU23
        Me.txtMod_4_27.Name = "txtMod_4_27"
        sizeU70.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU70.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_27.Size = sizeU70
        Me.txtMod_4_27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_27.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_27.Style.Font.Bold = True
        Me.txtMod_4_27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_27.StyleName = ""
        Me.txtMod_4_27.Value = ""
        '
        'txtMod_4_28
        '
        Me.txtMod_4_28.Docking = Telerik.Reporting.DockingStyle.Left
        pointU24.X = Telerik.Reporting.Drawing.Unit.Cm(24.40999984741211R)
        pointU24.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_28.Location = pointU24
        Me.txtMod_4_28.Name = "txtMod_4_28"
        sizeU73.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU73.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_28.Size = sizeU73
        Me.txtMod_4_28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_28.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_28.Style.Font.Bold = True
        Me.txtMod_4_28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_28.StyleName = ""
        Me.txtMod_4_28.Value = ""
        '
        'txtMod_4_29
        '
        Me.txtMod_4_29.Docking = Telerik.Reporting.DockingStyle.Left
        pointU25.X = Telerik.Reporting.Drawing.Unit.Cm(25.149999618530273R)
        pointU25.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_29.Location = pointU25
        Me.txtMod_4_29.Name = "txtMod_4_29"
        sizeU76.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU76.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_29.Size = sizeU76
        Me.txtMod_4_29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_29.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_29.Style.Font.Bold = True
        Me.txtMod_4_29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_29.StyleName = ""
        Me.txtMod_4_29.Value = ""
        '
        'txtMod_4_30
        '
        Me.txtMod_4_30.Docking = Telerik.Reporting.DockingStyle.Left
        pointU26.X = Telerik.Reporting.Drawing.Unit.Cm(25.889999389648438R)
        pointU26.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_30.Location = pointU26
        Me.txtMod_4_30.Name = "txtMod_4_30"
        sizeU79.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU79.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_30.Size = sizeU79
        Me.txtMod_4_30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_30.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_30.Style.Font.Bold = True
        Me.txtMod_4_30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_30.StyleName = ""
        Me.txtMod_4_30.Value = ""
        '
        'txtMod_4_31
        '
        Me.txtMod_4_31.Docking = Telerik.Reporting.DockingStyle.Left
        pointU27.X = Telerik.Reporting.Drawing.Unit.Cm(26.6299991607666R)
        pointU27.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_31.Location = pointU27
        Me.txtMod_4_31.Name = "txtMod_4_31"
        sizeU82.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU82.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_31.Size = sizeU82
        Me.txtMod_4_31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_31.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_31.Style.Font.Bold = True
        Me.txtMod_4_31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_31.StyleName = ""
        Me.txtMod_4_31.Value = ""
        '
        'txtMod_4_32
        '
        Me.txtMod_4_32.Docking = Telerik.Reporting.DockingStyle.Left
        pointU28.X = Telerik.Reporting.Drawing.Unit.Cm(27.369998931884766R)
        pointU28.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_32.Location = pointU28
        Me.txtMod_4_32.Name = "txtMod_4_32"
        sizeU85.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU85.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_32.Size = sizeU85
        Me.txtMod_4_32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_32.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_32.Style.Font.Bold = True
        Me.txtMod_4_32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_32.StyleName = ""
        Me.txtMod_4_32.Value = ""
        '
        'txtMod_4_33
        '
        Me.txtMod_4_33.Docking = Telerik.Reporting.DockingStyle.Left
        pointU29.X = Telerik.Reporting.Drawing.Unit.Cm(28.10999870300293R)
        pointU29.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_33.Location = pointU29
        Me.txtMod_4_33.Name = "txtMod_4_33"
        sizeU88.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU88.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_33.Size = sizeU88
        Me.txtMod_4_33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_33.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_33.Style.Font.Bold = True
        Me.txtMod_4_33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_33.StyleName = ""
        Me.txtMod_4_33.Value = ""
        '
        'txtMod_4_34
        '
        Me.txtMod_4_34.Docking = Telerik.Reporting.DockingStyle.Left
        pointU30.X = Telerik.Reporting.Drawing.Unit.Cm(28.849998474121094R)
        pointU30.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_34.Location = pointU30
        Me.txtMod_4_34.Name = "txtMod_4_34"
        sizeU91.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU91.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_34.Size = sizeU91
        Me.txtMod_4_34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_34.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_34.Style.Font.Bold = True
        Me.txtMod_4_34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_34.StyleName = ""
        Me.txtMod_4_34.Value = ""
        '
        'txtMod_4_35
        '
        Me.txtMod_4_35.Docking = Telerik.Reporting.DockingStyle.Left
        pointU31.X = Telerik.Reporting.Drawing.Unit.Cm(29.589998245239258R)
        pointU31.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_35.Location = pointU31
        Me.txtMod_4_35.Name = "txtMod_4_35"
        sizeU94.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU94.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_35.Size = sizeU94
        Me.txtMod_4_35.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_35.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_35.Style.Font.Bold = True
        Me.txtMod_4_35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_35.StyleName = ""
        Me.txtMod_4_35.Value = ""
        '
        'txtMod_4_36
        '
        Me.txtMod_4_36.Docking = Telerik.Reporting.DockingStyle.Left
        pointU32.X = Telerik.Reporting.Drawing.Unit.Cm(30.329998016357422R)
        pointU32.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_36.Location = pointU32
        Me.txtMod_4_36.Name = "txtMod_4_36"
        sizeU97.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU97.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_36.Size = sizeU97
        Me.txtMod_4_36.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_36.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_36.Style.Font.Bold = True
        Me.txtMod_4_36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_36.StyleName = ""
        Me.txtMod_4_36.Value = ""
        '
        'txtMod_4_37
        '
        Me.txtMod_4_37.Docking = Telerik.Reporting.DockingStyle.Left
        pointU33.X = Telerik.Reporting.Drawing.Unit.Cm(31.069997787475586R)
        pointU33.Y = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtMod_4_37.Location = pointU33
        Me.txtMod_4_37.Name = "txtMod_4_37"
        sizeU100.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        sizeU100.Width = Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R)
        Me.txtMod_4_37.Size = sizeU100
        Me.txtMod_4_37.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_4_37.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_37.Style.Font.Bold = True
        Me.txtMod_4_37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    End Sub
End Class
