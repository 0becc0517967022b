Partial Class P14
    Inherits Telerik.Reporting.Report
    
    #Region "Component Designer generated code"
    
    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart4()
        Me.txtDisc_1_27.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.670000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_27.Name = "txtDisc_1_27"
        Me.txtDisc_1_27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_27.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_27.Style.Font.Bold = True
        Me.txtDisc_1_27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_27.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_27.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_27.StyleName = ""
        Me.txtDisc_1_27.Value = ""
        '
        'txtDisc_1_28
        '
        Me.txtDisc_1_28.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.40999984741211R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_28.Name = "txtDisc_1_28"
        Me.txtDisc_1_28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_28.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_28.Style.Font.Bold = True
        Me.txtDisc_1_28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_28.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_28.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_28.StyleName = ""
        Me.txtDisc_1_28.Value = ""
        '
        'txtDisc_1_29
        '
        Me.txtDisc_1_29.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_29.Name = "txtDisc_1_29"
        Me.txtDisc_1_29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_29.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_29.Style.Font.Bold = True
        Me.txtDisc_1_29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_29.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_29.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_29.StyleName = ""
        Me.txtDisc_1_29.Value = ""
        '
        'txtDisc_1_30
        '
        Me.txtDisc_1_30.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.889999389648438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_30.Name = "txtDisc_1_30"
        Me.txtDisc_1_30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_30.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_30.Style.Font.Bold = True
        Me.txtDisc_1_30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_30.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_30.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_30.StyleName = ""
        Me.txtDisc_1_30.Value = ""
        '
        'txtDisc_1_31
        '
        Me.txtDisc_1_31.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.6299991607666R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_31.Name = "txtDisc_1_31"
        Me.txtDisc_1_31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_31.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_31.Style.Font.Bold = True
        Me.txtDisc_1_31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_31.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_31.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_31.StyleName = ""
        Me.txtDisc_1_31.Value = ""
        '
        'txtDisc_1_32
        '
        Me.txtDisc_1_32.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.369998931884766R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_32.Name = "txtDisc_1_32"
        Me.txtDisc_1_32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_32.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_32.Style.Font.Bold = True
        Me.txtDisc_1_32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_32.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_32.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_32.StyleName = ""
        Me.txtDisc_1_32.Value = ""
        '
        'txtDisc_1_33
        '
        Me.txtDisc_1_33.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.10999870300293R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_33.Name = "txtDisc_1_33"
        Me.txtDisc_1_33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_33.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_33.Style.Font.Bold = True
        Me.txtDisc_1_33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_33.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_33.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_33.StyleName = ""
        Me.txtDisc_1_33.Value = ""
        '
        'txtDisc_1_34
        '
        Me.txtDisc_1_34.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.850000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_34.Name = "txtDisc_1_34"
        Me.txtDisc_1_34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_34.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_34.Style.Font.Bold = True
        Me.txtDisc_1_34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_34.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_34.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_34.StyleName = ""
        Me.txtDisc_1_34.Value = ""
        '
        'txtDisc_1_35
        '
        Me.txtDisc_1_35.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(29.59000015258789R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_35.Name = "txtDisc_1_35"
        Me.txtDisc_1_35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_35.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_35.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_35.Style.Font.Bold = True
        Me.txtDisc_1_35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_35.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_35.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_35.StyleName = ""
        Me.txtDisc_1_35.Value = ""
        '
        'txtDisc_1_36
        '
        Me.txtDisc_1_36.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.329999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_36.Name = "txtDisc_1_36"
        Me.txtDisc_1_36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_36.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_36.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_36.Style.Font.Bold = True
        Me.txtDisc_1_36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_36.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_36.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_36.StyleName = ""
        Me.txtDisc_1_36.Value = ""
        '
        'txtDisc_1_37
        '
        Me.txtDisc_1_37.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.06999969482422R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_37.Name = "txtDisc_1_37"
        Me.txtDisc_1_37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399998903274536R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_37.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_37.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_37.Style.Font.Bold = True
        Me.txtDisc_1_37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_37.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_37.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_37.StyleName = ""
        Me.txtDisc_1_37.Value = ""
        '
        'txtDisc_1_38
        '
        Me.txtDisc_1_38.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.809999465942383R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_38.Name = "txtDisc_1_38"
        Me.txtDisc_1_38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_38.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_38.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_38.Style.Font.Bold = True
        Me.txtDisc_1_38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_38.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_38.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_38.StyleName = ""
        Me.txtDisc_1_38.Value = ""
        '
        'txtDisc_1_39
        '
        Me.txtDisc_1_39.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.54999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_39.Name = "txtDisc_1_39"
        Me.txtDisc_1_39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_39.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_39.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_39.Style.Font.Bold = True
        Me.txtDisc_1_39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_39.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_39.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_39.StyleName = ""
        Me.txtDisc_1_39.Value = ""
        '
        'txtDisc_1_40
        '
        Me.txtDisc_1_40.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(33.290000915527344R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_40.Name = "txtDisc_1_40"
        Me.txtDisc_1_40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_40.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_40.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_40.Style.Font.Bold = True
        Me.txtDisc_1_40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_40.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_40.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_40.StyleName = ""
        Me.txtDisc_1_40.Value = ""
        '
        'txtDisc_1_41
        '
        Me.txtDisc_1_41.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.029998779296875R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_41.Name = "txtDisc_1_41"
        Me.txtDisc_1_41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_41.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_41.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_41.Style.Font.Bold = True
        Me.txtDisc_1_41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_41.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_41.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_41.StyleName = ""
        Me.txtDisc_1_41.Value = ""
        '
        'txtDisc_1_42
        '
        Me.txtDisc_1_42.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.77000045776367R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_42.Name = "txtDisc_1_42"
        Me.txtDisc_1_42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_42.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_42.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_42.Style.Font.Bold = True
        Me.txtDisc_1_42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_42.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_42.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_42.StyleName = ""
        Me.txtDisc_1_42.Value = ""
        '
        'txtDisc_1_43
        '
        Me.txtDisc_1_43.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.5099983215332R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_43.Name = "txtDisc_1_43"
        Me.txtDisc_1_43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_43.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_43.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_43.Style.Font.Bold = True
        Me.txtDisc_1_43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_43.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_43.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_43.StyleName = ""
        Me.txtDisc_1_43.Value = ""
        '
        'txtDisc_1_44
        '
        Me.txtDisc_1_44.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.25R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_44.Name = "txtDisc_1_44"
        Me.txtDisc_1_44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_44.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_44.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_44.Style.Font.Bold = True
        Me.txtDisc_1_44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_44.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_44.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_44.StyleName = ""
        Me.txtDisc_1_44.Value = ""
        '
        'txtDisc_1_45
        '
        Me.txtDisc_1_45.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.98999786376953R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_45.Name = "txtDisc_1_45"
        Me.txtDisc_1_45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_45.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_45.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_45.Style.Font.Bold = True
        Me.txtDisc_1_45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_45.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_45.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_45.StyleName = ""
        Me.txtDisc_1_45.Value = ""
        '
        'txtDisc_1_46
        '
        Me.txtDisc_1_46.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(37.72999954223633R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_46.Name = "txtDisc_1_46"
        Me.txtDisc_1_46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_46.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_46.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_46.Style.Font.Bold = True
        Me.txtDisc_1_46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_46.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_46.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_46.StyleName = ""
        Me.txtDisc_1_46.Value = ""
        '
        'txtDisc_1_47
        '
        Me.txtDisc_1_47.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(38.46999740600586R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_47.Name = "txtDisc_1_47"
        Me.txtDisc_1_47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_47.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_47.Style.Font.Bold = True
        Me.txtDisc_1_47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_47.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_47.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_47.StyleName = ""
        Me.txtDisc_1_47.Value = ""
        '
        'txtDisc_1_48
        '
        Me.txtDisc_1_48.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(39.209999084472656R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_48.Name = "txtDisc_1_48"
        Me.txtDisc_1_48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_48.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_48.Style.Font.Bold = True
        Me.txtDisc_1_48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_48.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_48.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_48.StyleName = ""
        Me.txtDisc_1_48.Value = ""
        '
        'groupFooterSection2
        '
        Me.groupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.50010055303573608R)
        Me.groupFooterSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.groupFooterSection2.Name = "groupFooterSection2"
        Me.groupFooterSection2.Style.Visible = False
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Formula.ListaDados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.9100008010864258R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000078439712524R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000078439712524R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000078439712524R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000078439712524R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000078439712524R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000078439712524R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000078439712524R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000078439712524R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000078439712524R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000078439712524R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000078439712524R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000078439712524R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000078439712524R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.74000036716461182R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.73999989032745361R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.73999989032745361R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.73999989032745361R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.50000029802322388R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.HtmlTextBox2)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox5)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox6)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox7)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox8)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox9)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox10)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox11)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox12)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox13)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox14)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox15)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox16)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox17)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox18)
        '
        'P14
        '
        Me.NeedsPrepareDataSource = False
        Me.PageSettings.Landscape = True
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Style.Color = System.Drawing.Color.Black
    End Sub
    
#End Region
End Class
