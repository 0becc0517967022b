Partial Class P14
    Inherits Telerik.Reporting.Report
    
    '''<summary>
    '''Required method for telerik Reporting designer support
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method with the code editor.
    '''</remarks>
    Private Sub InitializeComponentPart19()
        Me.txtDisc_4_28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_4_28.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_4_28.Style.Font.Bold = true
        Me.txtDisc_4_28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_4_28.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_28.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_4_28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_4_28.StyleName = ""
        Me.txtDisc_4_28.Value = ""
        '
        'txtDisc_4_29
        '
        Me.txtDisc_4_29.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtDisc_4_29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_4_29.Name = "txtDisc_4_29"
        Me.txtDisc_4_29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_4_29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_4_29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_4_29.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_4_29.Style.Font.Bold = true
        Me.txtDisc_4_29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_4_29.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_29.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_4_29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_4_29.StyleName = ""
        Me.txtDisc_4_29.Value = ""
        '
        'txtDisc_4_30
        '
        Me.txtDisc_4_30.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtDisc_4_30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.889999389648438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_4_30.Name = "txtDisc_4_30"
        Me.txtDisc_4_30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_4_30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_4_30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_4_30.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_4_30.Style.Font.Bold = true
        Me.txtDisc_4_30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_4_30.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_30.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_4_30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_4_30.StyleName = ""
        Me.txtDisc_4_30.Value = ""
        '
        'txtDisc_4_31
        '
        Me.txtDisc_4_31.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtDisc_4_31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.6299991607666R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_4_31.Name = "txtDisc_4_31"
        Me.txtDisc_4_31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_4_31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_4_31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_4_31.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_4_31.Style.Font.Bold = true
        Me.txtDisc_4_31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_4_31.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_31.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_4_31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_4_31.StyleName = ""
        Me.txtDisc_4_31.Value = ""
        '
        'txtDisc_4_32
        '
        Me.txtDisc_4_32.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtDisc_4_32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.369998931884766R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_4_32.Name = "txtDisc_4_32"
        Me.txtDisc_4_32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_4_32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_4_32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_4_32.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_4_32.Style.Font.Bold = true
        Me.txtDisc_4_32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_4_32.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_32.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_4_32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_4_32.StyleName = ""
        Me.txtDisc_4_32.Value = ""
        '
        'txtDisc_4_33
        '
        Me.txtDisc_4_33.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtDisc_4_33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.10999870300293R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_4_33.Name = "txtDisc_4_33"
        Me.txtDisc_4_33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_4_33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_4_33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_4_33.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_4_33.Style.Font.Bold = true
        Me.txtDisc_4_33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_4_33.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_33.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_4_33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_4_33.StyleName = ""
        Me.txtDisc_4_33.Value = ""
        '
        'txtDisc_4_34
        '
        Me.txtDisc_4_34.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtDisc_4_34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.850000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_4_34.Name = "txtDisc_4_34"
        Me.txtDisc_4_34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_4_34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_4_34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_4_34.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_4_34.Style.Font.Bold = true
        Me.txtDisc_4_34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_4_34.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_34.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_4_34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_4_34.StyleName = ""
        Me.txtDisc_4_34.Value = ""
        '
        'txtDisc_4_35
        '
        Me.txtDisc_4_35.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtDisc_4_35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(29.59000015258789R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_4_35.Name = "txtDisc_4_35"
        Me.txtDisc_4_35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_4_35.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_4_35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_4_35.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_4_35.Style.Font.Bold = true
        Me.txtDisc_4_35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_4_35.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_35.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_4_35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_4_35.StyleName = ""
        Me.txtDisc_4_35.Value = ""
        '
        'txtDisc_4_36
        '
        Me.txtDisc_4_36.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtDisc_4_36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.329999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_4_36.Name = "txtDisc_4_36"
        Me.txtDisc_4_36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_4_36.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_4_36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_4_36.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_4_36.Style.Font.Bold = true
        Me.txtDisc_4_36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_4_36.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_36.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_4_36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_4_36.StyleName = ""
        Me.txtDisc_4_36.Value = ""
        '
        'txtDisc_4_37
        '
        Me.txtDisc_4_37.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtDisc_4_37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.06999969482422R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_4_37.Name = "txtDisc_4_37"
        Me.txtDisc_4_37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399998903274536R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_4_37.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_4_37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_4_37.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_4_37.Style.Font.Bold = true
        Me.txtDisc_4_37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_4_37.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_37.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_4_37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_4_37.StyleName = ""
        Me.txtDisc_4_37.Value = ""
        '
        'txtDisc_4_38
        '
        Me.txtDisc_4_38.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtDisc_4_38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.809999465942383R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_4_38.Name = "txtDisc_4_38"
        Me.txtDisc_4_38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_4_38.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_4_38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_4_38.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_4_38.Style.Font.Bold = true
        Me.txtDisc_4_38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_4_38.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_38.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_4_38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_4_38.StyleName = ""
        Me.txtDisc_4_38.Value = ""
        '
        'txtDisc_4_39
        '
        Me.txtDisc_4_39.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtDisc_4_39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.54999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_4_39.Name = "txtDisc_4_39"
        Me.txtDisc_4_39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_4_39.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_4_39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_4_39.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_4_39.Style.Font.Bold = true
        Me.txtDisc_4_39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_4_39.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_39.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_4_39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_4_39.StyleName = ""
        Me.txtDisc_4_39.Value = ""
        '
        'txtDisc_4_40
        '
        Me.txtDisc_4_40.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtDisc_4_40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(33.290000915527344R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_4_40.Name = "txtDisc_4_40"
        Me.txtDisc_4_40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_4_40.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_4_40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_4_40.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_4_40.Style.Font.Bold = true
        Me.txtDisc_4_40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_4_40.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_40.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_4_40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_4_40.StyleName = ""
        Me.txtDisc_4_40.Value = ""
        '
        'txtDisc_4_41
        '
        Me.txtDisc_4_41.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtDisc_4_41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.029998779296875R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_4_41.Name = "txtDisc_4_41"
        Me.txtDisc_4_41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_4_41.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_4_41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_4_41.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_4_41.Style.Font.Bold = true
        Me.txtDisc_4_41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_4_41.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_41.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_4_41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_4_41.StyleName = ""
        Me.txtDisc_4_41.Value = ""
        '
        'txtDisc_4_42
        '
        Me.txtDisc_4_42.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtDisc_4_42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.77000045776367R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_4_42.Name = "txtDisc_4_42"
        Me.txtDisc_4_42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_4_42.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_4_42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_4_42.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_4_42.Style.Font.Bold = true
        Me.txtDisc_4_42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_4_42.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_42.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_4_42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_4_42.StyleName = ""
        Me.txtDisc_4_42.Value = ""
        '
        'txtDisc_4_43
        '
        Me.txtDisc_4_43.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtDisc_4_43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.5099983215332R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_4_43.Name = "txtDisc_4_43"
        Me.txtDisc_4_43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_4_43.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_4_43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_4_43.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_4_43.Style.Font.Bold = true
        Me.txtDisc_4_43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_4_43.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_43.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_4_43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_4_43.StyleName = ""
        Me.txtDisc_4_43.Value = ""
        '
        'txtDisc_4_44
        '
        Me.txtDisc_4_44.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtDisc_4_44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.25R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_4_44.Name = "txtDisc_4_44"
        Me.txtDisc_4_44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_4_44.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_4_44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_4_44.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_4_44.Style.Font.Bold = true
        Me.txtDisc_4_44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_4_44.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_44.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_4_44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_4_44.StyleName = ""
        Me.txtDisc_4_44.Value = ""
        '
        'txtDisc_4_45
        '
        Me.txtDisc_4_45.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtDisc_4_45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.98999786376953R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_4_45.Name = "txtDisc_4_45"
        Me.txtDisc_4_45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_4_45.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_4_45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_4_45.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_4_45.Style.Font.Bold = true
        Me.txtDisc_4_45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_4_45.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_45.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_4_45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_4_45.StyleName = ""
        Me.txtDisc_4_45.Value = ""
        '
        'txtDisc_4_46
        '
        Me.txtDisc_4_46.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtDisc_4_46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(37.72999954223633R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_4_46.Name = "txtDisc_4_46"
        Me.txtDisc_4_46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc_4_46.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_4_46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_4_46.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_4_46.Style.Font.Bold = true
        Me.txtDisc_4_46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_4_46.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_46.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_4_46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_4_46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_4_46.StyleName = ""
        Me.txtDisc_4_46.Value = ""
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229167461395264R)
        Me.detail.KeepTogether = false
        Me.detail.Name = "detail"
        Me.detail.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.Visible = false
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.929999828338623R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.871759414672852R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PanelContainer})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pageFooterSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.pageFooterSection1.Style.Visible = false
        '
        'PanelContainer
        '
        Me.PanelContainer.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.PanelContainer.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2, Me.PainelB, Me.Panel1, Me.pnlLegendaPropostas})
        Me.PanelContainer.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0001000221527647227R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.PanelContainer.Name = "PanelContainer"
        Me.PanelContainer.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(39.95020294189453R), Telerik.Reporting.Drawing.Unit.Cm(5.871759414672852R))
        '
        'Panel2
        '
        Me.Panel2.Docking = Telerik.Reporting.DockingStyle.Bottom
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeMod, Me.txtEscolaLicenciada, Me.txtEmpresa, Me.pbLogoRodape})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.9433188438415527R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(39.95020294189453R), Telerik.Reporting.Drawing.Unit.Cm(1.928440809249878R))
        Me.Panel2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel2.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'txtNomeMod
        '
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.31224003434181213R))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.05000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNomeMod.Style.Font.Name = "Tahoma"
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMod.Value = ""
        '
        'txtEscolaLicenciada
        '
        Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.264739990234375R))
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.05000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEscolaLicenciada.Style.Font.Name = "Tahoma"
        Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscolaLicenciada.Value = ""
        '
        'txtEmpresa
        '
        Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.7620320916175842R))
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.05000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEmpresa.Style.Font.Name = "Tahoma"
        Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmpresa.Value = ""
        '
        'pbLogoRodape
        '
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.830015182495117R), Telerik.Reporting.Drawing.Unit.Cm(0.21203282475471497R))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.949999988079071R))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'PainelB
        '
        Me.PainelB.Docking = Telerik.Reporting.DockingStyle.Bottom
        Me.PainelB.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTituloDT, Me.txtLegenda3, Me.TextBox388, Me.TextBox389, Me.txtSecretario, Me.txtCargoDireccao, Me.TextBox392, Me.TextBox393, Me.txtLocalidadeEscola, Me.TextBox188, Me.TextBox189, Me.txtNomeDT, Me.txtNomeSecretario, Me.txtNomeDireccao})
        Me.PainelB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.108973264694214R))
        Me.PainelB.Name = "PainelB"
        Me.PainelB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(39.95000076293945R), Telerik.Reporting.Drawing.Unit.Cm(1.8343453407287598R))
        Me.PainelB.Style.Visible = false
        '
        'txtTituloDT
        '
        Me.txtTituloDT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.047327041625977R), Telerik.Reporting.Drawing.Unit.Cm(0.2252943068742752R))
        Me.txtTituloDT.Name = "txtTituloDT"
        Me.txtTituloDT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.460000038146973R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtTituloDT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTituloDT.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloDT.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtTituloDT.Value = ""
        '
        'txtLegenda3
        '
        Me.txtLegenda3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.3796312212944031R))
        Me.txtLegenda3.Name = "txtLegenda3"
        Me.txtLegenda3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.63000774383545R), Telerik.Reporting.Drawing.Unit.Cm(0.8458638787269592R))
        Me.txtLegenda3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtLegenda3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLegenda3.Value = ""
        '
        'TextBox388
        '
        Me.TextBox388.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.047327041625977R), Telerik.Reporting.Drawing.Unit.Cm(0.7254951000213623R))
        Me.TextBox388.Name = "TextBox388"
        Me.TextBox388.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.460000038146973R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox388.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox388.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox388.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox388.Value = " "
        '
        'TextBox389
        '
        Me.TextBox389.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.000452041625977R), Telerik.Reporting.Drawing.Unit.Cm(0.7254951000213623R))
        Me.TextBox389.Name = "TextBox389"
        Me.TextBox389.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.460000038146973R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox389.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox389.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox389.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox389.Value = " "
        '
        'txtSecretario
        '
        Me.txtSecretario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.000452041625977R), Telerik.Reporting.Drawing.Unit.Cm(0.2252943068742752R))
        Me.txtSecretario.Name = "txtSecretario"
        Me.txtSecretario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.460000038146973R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtSecretario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtSecretario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSecretario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtSecretario.Value = ""
        '
        'txtCargoDireccao
        '
        Me.txtCargoDireccao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.03295135498047R), Telerik.Reporting.Drawing.Unit.Cm(0.2252943068742752R))
        Me.txtCargoDireccao.Name = "txtCargoDireccao"
        Me.txtCargoDireccao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.460000038146973R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtCargoDireccao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtCargoDireccao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCargoDireccao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtCargoDireccao.Value = ""
        '
        'TextBox392
        '
        Me.TextBox392.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.03295135498047R), Telerik.Reporting.Drawing.Unit.Cm(0.7254951000213623R))
        Me.TextBox392.Name = "TextBox392"
        Me.TextBox392.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.460000038146973R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox392.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox392.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox392.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox392.Value = " "
        '
        'TextBox393
        '
        Me.TextBox393.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.01253128051758R), Telerik.Reporting.Drawing.Unit.Cm(0.7254951000213623R))
        Me.TextBox393.Name = "TextBox393"
        Me.TextBox393.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.2699995040893555R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox393.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox393.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox393.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox393.Value = "___/___/___"
        '
        'txtLocalidadeEscola
        '
        Me.txtLocalidadeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.01253128051758R), Telerik.Reporting.Drawing.Unit.Cm(0.2252943068742752R))
        Me.txtLocalidadeEscola.Name = "txtLocalidadeEscola"
        Me.txtLocalidadeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.270003795623779R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtLocalidadeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtLocalidadeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtLocalidadeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtLocalidadeEscola.Value = ""
        '
        'TextBox188
        '
        Me.TextBox188.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(37.118995666503906R), Telerik.Reporting.Drawing.Unit.Cm(0.7254951000213623R))
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5300023555755615R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox188.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    End Sub
End Class
