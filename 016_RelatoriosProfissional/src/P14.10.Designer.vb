Partial Class P14
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart10()

        Me.txtDisc_2_21.StyleName = ""
        Me.txtDisc_2_21.Value = ""
        '
        'txtDisc_2_22
        '
        Me.txtDisc_2_22.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.969999313354492R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_22.Name = "txtDisc_2_22"
        Me.txtDisc_2_22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_22.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_22.Style.Font.Bold = True
        Me.txtDisc_2_22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_22.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_22.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_22.StyleName = ""
        Me.txtDisc_2_22.Value = ""
        '
        'txtDisc_2_23
        '
        Me.txtDisc_2_23.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.709999084472656R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_23.Name = "txtDisc_2_23"
        Me.txtDisc_2_23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_23.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_23.Style.Font.Bold = True
        Me.txtDisc_2_23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_23.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_23.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_23.StyleName = ""
        Me.txtDisc_2_23.Value = ""
        '
        'txtDisc_2_24
        '
        Me.txtDisc_2_24.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.450000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_24.Name = "txtDisc_2_24"
        Me.txtDisc_2_24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_24.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_24.Style.Font.Bold = True
        Me.txtDisc_2_24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_24.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_24.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_24.StyleName = ""
        Me.txtDisc_2_24.Value = ""
        '
        'txtDisc_2_25
        '
        Me.txtDisc_2_25.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.190000534057617R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_25.Name = "txtDisc_2_25"
        Me.txtDisc_2_25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_25.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_25.Style.Font.Bold = True
        Me.txtDisc_2_25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_25.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_25.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_25.StyleName = ""
        Me.txtDisc_2_25.Value = ""
        '
        'txtDisc_2_26
        '
        Me.txtDisc_2_26.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.93000030517578R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_26.Name = "txtDisc_2_26"
        Me.txtDisc_2_26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_26.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_26.Style.Font.Bold = True
        Me.txtDisc_2_26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_26.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_26.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_26.StyleName = ""
        Me.txtDisc_2_26.Value = ""
        '
        'txtDisc_2_27
        '
        Me.txtDisc_2_27.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.670000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_27.Name = "txtDisc_2_27"
        Me.txtDisc_2_27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_27.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_27.Style.Font.Bold = True
        Me.txtDisc_2_27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_27.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_27.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_27.StyleName = ""
        Me.txtDisc_2_27.Value = ""
        '
        'txtDisc_2_28
        '
        Me.txtDisc_2_28.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.40999984741211R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_28.Name = "txtDisc_2_28"
        Me.txtDisc_2_28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_28.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_28.Style.Font.Bold = True
        Me.txtDisc_2_28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_28.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_28.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_28.StyleName = ""
        Me.txtDisc_2_28.Value = ""
        '
        'txtDisc_2_29
        '
        Me.txtDisc_2_29.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_29.Name = "txtDisc_2_29"
        Me.txtDisc_2_29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_29.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_29.Style.Font.Bold = True
        Me.txtDisc_2_29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_29.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_29.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_29.StyleName = ""
        Me.txtDisc_2_29.Value = ""
        '
        'txtDisc_2_30
        '
        Me.txtDisc_2_30.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.889999389648438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_30.Name = "txtDisc_2_30"
        Me.txtDisc_2_30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_30.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_30.Style.Font.Bold = True
        Me.txtDisc_2_30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_30.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_30.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_30.StyleName = ""
        Me.txtDisc_2_30.Value = ""
        '
        'txtDisc_2_31
        '
        Me.txtDisc_2_31.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.6299991607666R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_31.Name = "txtDisc_2_31"
        Me.txtDisc_2_31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_31.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_31.Style.Font.Bold = True
        Me.txtDisc_2_31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_31.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_31.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_31.StyleName = ""
        Me.txtDisc_2_31.Value = ""
        '
        'txtDisc_2_32
        '
        Me.txtDisc_2_32.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.369998931884766R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_32.Name = "txtDisc_2_32"
        Me.txtDisc_2_32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_32.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_32.Style.Font.Bold = True
        Me.txtDisc_2_32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_32.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_32.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_32.StyleName = ""
        Me.txtDisc_2_32.Value = ""
        '
        'txtDisc_2_33
        '
        Me.txtDisc_2_33.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.10999870300293R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_33.Name = "txtDisc_2_33"
        Me.txtDisc_2_33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_33.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_33.Style.Font.Bold = True
        Me.txtDisc_2_33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_33.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_33.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_33.StyleName = ""
        Me.txtDisc_2_33.Value = ""
        '
        'txtDisc_2_34
        '
        Me.txtDisc_2_34.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.850000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_34.Name = "txtDisc_2_34"
        Me.txtDisc_2_34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_34.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_34.Style.Font.Bold = True
        Me.txtDisc_2_34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_34.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_34.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_34.StyleName = ""
        Me.txtDisc_2_34.Value = ""
        '
        'txtDisc_2_35
        '
        Me.txtDisc_2_35.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(29.59000015258789R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_35.Name = "txtDisc_2_35"
        Me.txtDisc_2_35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_35.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_35.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_35.Style.Font.Bold = True
        Me.txtDisc_2_35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_35.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_35.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_35.StyleName = ""
        Me.txtDisc_2_35.Value = ""
        '
        'txtDisc_2_36
        '
        Me.txtDisc_2_36.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.329999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_36.Name = "txtDisc_2_36"
        Me.txtDisc_2_36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_36.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_36.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_36.Style.Font.Bold = True
        Me.txtDisc_2_36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_36.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_36.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_36.StyleName = ""
        Me.txtDisc_2_36.Value = ""
        '
        'txtDisc_2_37
        '
        Me.txtDisc_2_37.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.06999969482422R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_37.Name = "txtDisc_2_37"
        Me.txtDisc_2_37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399998903274536R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_37.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_37.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_37.Style.Font.Bold = True
        Me.txtDisc_2_37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_37.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_37.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_37.StyleName = ""
        Me.txtDisc_2_37.Value = ""
        '
        'txtDisc_2_38
        '
        Me.txtDisc_2_38.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.809999465942383R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_38.Name = "txtDisc_2_38"
        Me.txtDisc_2_38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_38.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_38.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_38.Style.Font.Bold = True
        Me.txtDisc_2_38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_38.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_38.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_38.StyleName = ""
        Me.txtDisc_2_38.Value = ""
        '
        'txtDisc_2_39
        '
        Me.txtDisc_2_39.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.54999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_39.Name = "txtDisc_2_39"
        Me.txtDisc_2_39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_39.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_39.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_39.Style.Font.Bold = True
        Me.txtDisc_2_39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_39.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_39.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_39.StyleName = ""
        Me.txtDisc_2_39.Value = ""
        '
        'txtDisc_2_40
        '
        Me.txtDisc_2_40.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(33.290000915527344R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_40.Name = "txtDisc_2_40"
        Me.txtDisc_2_40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_40.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_40.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_40.Style.Font.Bold = True
        Me.txtDisc_2_40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_40.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_40.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_40.StyleName = ""
        Me.txtDisc_2_40.Value = ""
        '
        'txtDisc_2_41
        '
        Me.txtDisc_2_41.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.029998779296875R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_41.Name = "txtDisc_2_41"
        Me.txtDisc_2_41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_41.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_41.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_41.Style.Font.Bold = True
        Me.txtDisc_2_41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_41.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_41.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_41.StyleName = ""
        Me.txtDisc_2_41.Value = ""
        '
        'txtDisc_2_42
        '
        Me.txtDisc_2_42.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.77000045776367R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_42.Name = "txtDisc_2_42"
        Me.txtDisc_2_42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_42.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_42.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_42.Style.Font.Bold = True
        Me.txtDisc_2_42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_42.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_42.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_42.StyleName = ""
        Me.txtDisc_2_42.Value = ""
        '
        'txtDisc_2_43
        '
        Me.txtDisc_2_43.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.5099983215332R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_43.Name = "txtDisc_2_43"
        Me.txtDisc_2_43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_43.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_43.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_43.Style.Font.Bold = True
        Me.txtDisc_2_43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_43.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_43.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_43.StyleName = ""
        Me.txtDisc_2_43.Value = ""
        '
        'txtDisc_2_44
        '
        Me.txtDisc_2_44.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.25R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_44.Name = "txtDisc_2_44"
        Me.txtDisc_2_44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_44.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_44.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_44.Style.Font.Bold = True
        Me.txtDisc_2_44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_44.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_44.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_44.StyleName = ""
        Me.txtDisc_2_44.Value = ""
        '
        'txtDisc_2_45
        '
        Me.txtDisc_2_45.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.98999786376953R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_45.Name = "txtDisc_2_45"
        Me.txtDisc_2_45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_45.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_45.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_45.Style.Font.Bold = True
        Me.txtDisc_2_45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_45.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_45.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_45.StyleName = ""
        Me.txtDisc_2_45.Value = ""
        '
        'txtDisc_2_46
        '
        Me.txtDisc_2_46.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(37.72999954223633R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_46.Name = "txtDisc_2_46"
        Me.txtDisc_2_46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_46.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_46.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_46.Style.Font.Bold = True
        Me.txtDisc_2_46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_46.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_46.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_46.StyleName = ""
        Me.txtDisc_2_46.Value = ""
        '
        'txtDisc_2_47
        '
        Me.txtDisc_2_47.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(38.46999740600586R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_47.Name = "txtDisc_2_47"
        Me.txtDisc_2_47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_47.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_47.Style.Font.Bold = True
        Me.txtDisc_2_47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_47.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_47.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_47.StyleName = ""
        Me.txtDisc_2_47.Value = ""
        '
        'txtDisc_2_48
        '
        Me.txtDisc_2_48.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_2_48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(39.209999084472656R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_2_48.Name = "txtDisc_2_48"
        Me.txtDisc_2_48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_2_48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_2_48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_2_48.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_2_48.Style.Font.Bold = True
        Me.txtDisc_2_48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_2_48.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_48.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_2_48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_2_48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_2_48.StyleName = ""
        Me.txtDisc_2_48.Value = ""
        '
        'Panel5
        '
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox49, Me.txtMod_2_3, Me.txtMod_2_4, Me.txtMod_2_5, Me.txtMod_2_6, Me.txtMod_2_7, Me.txtMod_2_8, Me.txtMod_2_9, Me.txtMod_2_10, Me.txtMod_2_11, Me.txtMod_2_12, Me.txtMod_2_13, Me.txtMod_2_14, Me.txtMod_2_15, Me.txtMod_2_16, Me.txtMod_2_17, Me.txtMod_2_18, Me.txtMod_2_19, Me.txtMod_2_20, Me.txtMod_2_21, Me.txtMod_2_22, Me.txtMod_2_23, Me.txtMod_2_24, Me.txtMod_2_25, Me.txtMod_2_26, Me.txtMod_2_27, Me.txtMod_2_28, Me.txtMod_2_29, Me.txtMod_2_30, Me.txtMod_2_31, Me.txtMod_2_32, Me.txtMod_2_33, Me.txtMod_2_34, Me.txtMod_2_35, Me.txtMod_2_36, Me.txtMod_2_37, Me.txtMod_2_38, Me.txtMod_2_39, Me.txtMod_2_40, Me.txtMod_2_41, Me.txtMod_2_42, Me.txtMod_2_43, Me.txtMod_2_44, Me.txtMod_2_45, Me.txtMod_2_46, Me.txtMod_2_47, Me.txtMod_2_48})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5002003908157349R))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(39.95000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox49
        '
        Me.TextBox49.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.910000324249268R), Telerik.Reporting.Drawing.Unit.Cm(0.49999988079071045R))
        Me.TextBox49.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.Color = System.Drawing.Color.Green
    End Sub

End Class
