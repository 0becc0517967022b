Partial Class P14
    Inherits Telerik.Reporting.Report

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitializeComponentPart2()
        Me.txtMod_1_12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_12.StyleName = ""
        Me.txtMod_1_12.Value = ""
        '
        'txtMod_1_13
        '
        Me.txtMod_1_13.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.309999465942383R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_13.Name = "txtMod_1_13"
        Me.txtMod_1_13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_13.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_13.Style.Font.Bold = True
        Me.txtMod_1_13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_13.StyleName = ""
        Me.txtMod_1_13.Value = ""
        '
        'txtMod_1_14
        '
        Me.txtMod_1_14.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.050000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_14.Name = "txtMod_1_14"
        Me.txtMod_1_14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_14.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_14.Style.Font.Bold = True
        Me.txtMod_1_14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_14.StyleName = ""
        Me.txtMod_1_14.Value = ""
        '
        'txtMod_1_15
        '
        Me.txtMod_1_15.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.789999961853027R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_15.Name = "txtMod_1_15"
        Me.txtMod_1_15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_15.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_15.Style.Font.Bold = True
        Me.txtMod_1_15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_15.StyleName = ""
        Me.txtMod_1_15.Value = ""
        '
        'txtMod_1_16
        '
        Me.txtMod_1_16.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.529999732971191R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_16.Name = "txtMod_1_16"
        Me.txtMod_1_16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_16.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_16.Style.Font.Bold = True
        Me.txtMod_1_16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_16.StyleName = ""
        Me.txtMod_1_16.Value = ""
        '
        'txtMod_1_17
        '
        Me.txtMod_1_17.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.270000457763672R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_17.Name = "txtMod_1_17"
        Me.txtMod_1_17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_17.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_17.Style.Font.Bold = True
        Me.txtMod_1_17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_17.StyleName = ""
        Me.txtMod_1_17.Value = ""
        '
        'txtMod_1_18
        '
        Me.txtMod_1_18.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.010000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_18.Name = "txtMod_1_18"
        Me.txtMod_1_18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_18.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_18.Style.Font.Bold = True
        Me.txtMod_1_18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_18.StyleName = ""
        Me.txtMod_1_18.Value = ""
        '
        'txtMod_1_19
        '
        Me.txtMod_1_19.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.75R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_19.Name = "txtMod_1_19"
        Me.txtMod_1_19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_19.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_19.Style.Font.Bold = True
        Me.txtMod_1_19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_19.StyleName = ""
        Me.txtMod_1_19.Value = ""
        '
        'txtMod_1_20
        '
        Me.txtMod_1_20.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.489999771118164R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_20.Name = "txtMod_1_20"
        Me.txtMod_1_20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_20.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_20.Style.Font.Bold = True
        Me.txtMod_1_20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_20.StyleName = ""
        Me.txtMod_1_20.Value = ""
        '
        'txtMod_1_21
        '
        Me.txtMod_1_21.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.229999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_21.Name = "txtMod_1_21"
        Me.txtMod_1_21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_21.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_21.Style.Font.Bold = True
        Me.txtMod_1_21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_21.StyleName = ""
        Me.txtMod_1_21.Value = ""
        '
        'txtMod_1_22
        '
        Me.txtMod_1_22.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.969999313354492R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_22.Name = "txtMod_1_22"
        Me.txtMod_1_22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_22.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_22.Style.Font.Bold = True
        Me.txtMod_1_22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_22.StyleName = ""
        Me.txtMod_1_22.Value = ""
        '
        'txtMod_1_23
        '
        Me.txtMod_1_23.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.709999084472656R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_23.Name = "txtMod_1_23"
        Me.txtMod_1_23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_23.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_23.Style.Font.Bold = True
        Me.txtMod_1_23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_23.StyleName = ""
        Me.txtMod_1_23.Value = ""
        '
        'txtMod_1_24
        '
        Me.txtMod_1_24.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.44999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_24.Name = "txtMod_1_24"
        Me.txtMod_1_24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_24.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_24.Style.Font.Bold = True
        Me.txtMod_1_24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_24.StyleName = ""
        Me.txtMod_1_24.Value = ""
        '
        'txtMod_1_25
        '
        Me.txtMod_1_25.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.189998626708984R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_25.Name = "txtMod_1_25"
        Me.txtMod_1_25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_25.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_25.Style.Font.Bold = True
        Me.txtMod_1_25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_25.StyleName = ""
        Me.txtMod_1_25.Value = ""
        '
        'txtMod_1_26
        '
        Me.txtMod_1_26.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.92999839782715R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_26.Name = "txtMod_1_26"
        Me.txtMod_1_26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_26.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_26.Style.Font.Bold = True
        Me.txtMod_1_26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_26.StyleName = ""
        Me.txtMod_1_26.Value = ""
        '
        'txtMod_1_27
        '
        Me.txtMod_1_27.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.669998168945312R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_27.Name = "txtMod_1_27"
        Me.txtMod_1_27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_27.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_27.Style.Font.Bold = True
        Me.txtMod_1_27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_27.StyleName = ""
        Me.txtMod_1_27.Value = ""
        '
        'txtMod_1_28
        '
        Me.txtMod_1_28.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.40999984741211R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_28.Name = "txtMod_1_28"
        Me.txtMod_1_28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_28.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_28.Style.Font.Bold = True
        Me.txtMod_1_28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_28.StyleName = ""
        Me.txtMod_1_28.Value = ""
        '
        'txtMod_1_29
        '
        Me.txtMod_1_29.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_29.Name = "txtMod_1_29"
        Me.txtMod_1_29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_29.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_29.Style.Font.Bold = True
        Me.txtMod_1_29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_29.StyleName = ""
        Me.txtMod_1_29.Value = ""
        '
        'txtMod_1_30
        '
        Me.txtMod_1_30.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.889999389648438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_30.Name = "txtMod_1_30"
        Me.txtMod_1_30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_30.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_30.Style.Font.Bold = True
        Me.txtMod_1_30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_30.StyleName = ""
        Me.txtMod_1_30.Value = ""
        '
        'txtMod_1_31
        '
        Me.txtMod_1_31.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.6299991607666R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_31.Name = "txtMod_1_31"
        Me.txtMod_1_31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_31.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_31.Style.Font.Bold = True
        Me.txtMod_1_31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_31.StyleName = ""
        Me.txtMod_1_31.Value = ""
        '
        'txtMod_1_32
        '
        Me.txtMod_1_32.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.369998931884766R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_32.Name = "txtMod_1_32"
        Me.txtMod_1_32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_32.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_32.Style.Font.Bold = True
        Me.txtMod_1_32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_32.StyleName = ""
        Me.txtMod_1_32.Value = ""
        '
        'txtMod_1_33
        '
        Me.txtMod_1_33.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.10999870300293R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_33.Name = "txtMod_1_33"
        Me.txtMod_1_33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_33.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_33.Style.Font.Bold = True
        Me.txtMod_1_33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_33.StyleName = ""
        Me.txtMod_1_33.Value = ""
        '
        'txtMod_1_34
        '
        Me.txtMod_1_34.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.849998474121094R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_34.Name = "txtMod_1_34"
        Me.txtMod_1_34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_34.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_34.Style.Font.Bold = True
        Me.txtMod_1_34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_34.StyleName = ""
        Me.txtMod_1_34.Value = ""
        '
        'txtMod_1_35
        '
        Me.txtMod_1_35.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(29.589998245239258R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_35.Name = "txtMod_1_35"
        Me.txtMod_1_35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_35.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_35.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_35.Style.Font.Bold = True
        Me.txtMod_1_35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_35.StyleName = ""
        Me.txtMod_1_35.Value = ""
        '
        'txtMod_1_36
        '
        Me.txtMod_1_36.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.329998016357422R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_36.Name = "txtMod_1_36"
        Me.txtMod_1_36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_36.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_36.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_36.Style.Font.Bold = True
        Me.txtMod_1_36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_36.StyleName = ""
        Me.txtMod_1_36.Value = ""
        '
        'txtMod_1_37
        '
        Me.txtMod_1_37.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.069997787475586R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_37.Name = "txtMod_1_37"
        Me.txtMod_1_37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_37.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_37.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_37.Style.Font.Bold = True
        Me.txtMod_1_37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_37.StyleName = ""
        Me.txtMod_1_37.Value = ""
        '
        'txtMod_1_38
        '
        Me.txtMod_1_38.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.809999465942383R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_38.Name = "txtMod_1_38"
        Me.txtMod_1_38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_38.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_38.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_38.Style.Font.Bold = True
        Me.txtMod_1_38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_38.StyleName = ""
        Me.txtMod_1_38.Value = ""
        '
        'txtMod_1_39
        '
        Me.txtMod_1_39.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.54999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_39.Name = "txtMod_1_39"
        Me.txtMod_1_39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_39.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_39.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_39.Style.Font.Bold = True
        Me.txtMod_1_39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_39.StyleName = ""
        Me.txtMod_1_39.Value = ""
        '
        'txtMod_1_40
        '
        Me.txtMod_1_40.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(33.28999710083008R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_40.Name = "txtMod_1_40"
        Me.txtMod_1_40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_40.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_40.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_40.Style.Font.Bold = True
        Me.txtMod_1_40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_40.StyleName = ""
        Me.txtMod_1_40.Value = ""
        '
        'txtMod_1_41
        '
        Me.txtMod_1_41.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.029998779296875R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_41.Name = "txtMod_1_41"
        Me.txtMod_1_41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_41.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_41.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_41.Style.Font.Bold = True
        Me.txtMod_1_41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_41.StyleName = ""
        Me.txtMod_1_41.Value = ""
        '
        'txtMod_1_42
        '
        Me.txtMod_1_42.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.769996643066406R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_42.Name = "txtMod_1_42"
        Me.txtMod_1_42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_42.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_42.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_42.Style.Font.Bold = True
        Me.txtMod_1_42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_42.StyleName = ""
        Me.txtMod_1_42.Value = ""
        '
        'txtMod_1_43
        '
        Me.txtMod_1_43.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.5099983215332R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_43.Name = "txtMod_1_43"
        Me.txtMod_1_43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_43.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_43.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_43.Style.Font.Bold = True
        Me.txtMod_1_43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_43.StyleName = ""
        Me.txtMod_1_43.Value = ""
        '
        'txtMod_1_44
        '
        Me.txtMod_1_44.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.25R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_44.Name = "txtMod_1_44"
        Me.txtMod_1_44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_44.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_44.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_44.Style.Font.Bold = True
        Me.txtMod_1_44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_44.StyleName = ""
        Me.txtMod_1_44.Value = ""
        '
        'txtMod_1_45
        '
        Me.txtMod_1_45.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.98999786376953R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_45.Name = "txtMod_1_45"
        Me.txtMod_1_45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_45.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_45.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_45.Style.Font.Bold = True
        Me.txtMod_1_45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_45.StyleName = ""
        Me.txtMod_1_45.Value = ""
    End Sub

End Class
