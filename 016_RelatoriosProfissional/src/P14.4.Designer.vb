Partial Class P14
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart3()
        '
        'txtMod_1_46
        '
        Me.txtMod_1_46.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(37.729999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_46.Name = "txtMod_1_46"
        Me.txtMod_1_46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtMod_1_46.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_46.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_46.Style.Font.Bold = True
        Me.txtMod_1_46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_46.StyleName = ""
        Me.txtMod_1_46.Value = ""
        '
        'txtMod_1_47
        '
        Me.txtMod_1_47.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(38.469997406005859R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_47.Name = "txtMod_1_47"
        Me.txtMod_1_47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtMod_1_47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_47.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_47.Style.Font.Bold = True
        Me.txtMod_1_47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_47.StyleName = ""
        Me.txtMod_1_47.Value = ""
        '
        'txtMod_1_48
        '
        Me.txtMod_1_48.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_1_48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(39.209999084472656R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_48.Name = "txtMod_1_48"
        Me.txtMod_1_48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtMod_1_48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_1_48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_1_48.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_48.Style.Font.Bold = True
        Me.txtMod_1_48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_48.StyleName = ""
        Me.txtMod_1_48.Value = ""
        '
        'Panel3
        '
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox194, Me.txtDisc_1_3, Me.txtDisc_1_4, Me.txtDisc_1_5, Me.txtDisc_1_6, Me.txtDisc_1_7, Me.txtDisc_1_8, Me.txtDisc_1_9, Me.txtDisc_1_10, Me.txtDisc_1_11, Me.txtDisc_1_12, Me.txtDisc_1_13, Me.txtDisc_1_14, Me.txtDisc_1_15, Me.txtDisc_1_16, Me.txtDisc_1_17, Me.txtDisc_1_18, Me.txtDisc_1_19, Me.txtDisc_1_20, Me.txtDisc_1_21, Me.txtDisc_1_22, Me.txtDisc_1_23, Me.txtDisc_1_24, Me.txtDisc_1_25, Me.txtDisc_1_26, Me.txtDisc_1_27, Me.txtDisc_1_28, Me.txtDisc_1_29, Me.txtDisc_1_30, Me.txtDisc_1_31, Me.txtDisc_1_32, Me.txtDisc_1_33, Me.txtDisc_1_34, Me.txtDisc_1_35, Me.txtDisc_1_36, Me.txtDisc_1_37, Me.txtDisc_1_38, Me.txtDisc_1_39, Me.txtDisc_1_40, Me.txtDisc_1_41, Me.txtDisc_1_42, Me.txtDisc_1_43, Me.txtDisc_1_44, Me.txtDisc_1_45, Me.txtDisc_1_46, Me.txtDisc_1_47, Me.txtDisc_1_48})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(39.949996948242188R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox194
        '
        Me.TextBox194.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox194.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.9100003242492676R), Telerik.Reporting.Drawing.Unit.Cm(0.49999988079071045R))
        Me.TextBox194.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox194.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox194.Style.Color = System.Drawing.Color.Navy
        Me.TextBox194.Style.Font.Bold = True
        Me.TextBox194.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox194.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox194.StyleName = ""
        Me.TextBox194.Value = "Disciplina"
        '
        'txtDisc_1_3
        '
        Me.txtDisc_1_3.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.9100003242492676R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_3.Name = "txtDisc_1_3"
        Me.txtDisc_1_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_3.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_3.Style.Font.Bold = True
        Me.txtDisc_1_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_3.StyleName = ""
        Me.txtDisc_1_3.Value = ""
        '
        'txtDisc_1_4
        '
        Me.txtDisc_1_4.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.6500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_4.Name = "txtDisc_1_4"
        Me.txtDisc_1_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_4.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_4.Style.Font.Bold = True
        Me.txtDisc_1_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_4.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_4.StyleName = ""
        Me.txtDisc_1_4.Value = ""
        '
        'txtDisc_1_5
        '
        Me.txtDisc_1_5.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.3900003433227539R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_5.Name = "txtDisc_1_5"
        Me.txtDisc_1_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_5.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_5.Style.Font.Bold = True
        Me.txtDisc_1_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_5.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_5.StyleName = ""
        Me.txtDisc_1_5.Value = ""
        '
        'txtDisc_1_6
        '
        Me.txtDisc_1_6.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1300001144409180R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_6.Name = "txtDisc_1_6"
        Me.txtDisc_1_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_6.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_6.Style.Font.Bold = True
        Me.txtDisc_1_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_6.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_6.StyleName = ""
        Me.txtDisc_1_6.Value = ""
        '
        'txtDisc_1_7
        '
        Me.txtDisc_1_7.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8699998855590820R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_7.Name = "txtDisc_1_7"
        Me.txtDisc_1_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_7.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_7.Style.Font.Bold = True
        Me.txtDisc_1_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_7.StyleName = ""
        Me.txtDisc_1_7.Value = ""
        '
        'txtDisc_1_8
        '
        Me.txtDisc_1_8.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6100006103515625R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_8.Name = "txtDisc_1_8"
        Me.txtDisc_1_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_8.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_8.Style.Font.Bold = True
        Me.txtDisc_1_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_8.StyleName = ""
        Me.txtDisc_1_8.Value = ""
        '
        'txtDisc_1_9
        '
        Me.txtDisc_1_9.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.3500003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_9.Name = "txtDisc_1_9"
        Me.txtDisc_1_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_9.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_9.Style.Font.Bold = True
        Me.txtDisc_1_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_9.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_9.StyleName = ""
        Me.txtDisc_1_9.Value = ""
        '
        'txtDisc_1_10
        '
        Me.txtDisc_1_10.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.090000152587891R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_10.Name = "txtDisc_1_10"
        Me.txtDisc_1_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_10.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_10.Style.Font.Bold = True
        Me.txtDisc_1_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_10.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_10.StyleName = ""
        Me.txtDisc_1_10.Value = ""
        '
        'txtDisc_1_11
        '
        Me.txtDisc_1_11.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.829999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_11.Name = "txtDisc_1_11"
        Me.txtDisc_1_11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_11.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_11.Style.Font.Bold = True
        Me.txtDisc_1_11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_11.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_11.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_11.StyleName = ""
        Me.txtDisc_1_11.Value = ""
        '
        'txtDisc_1_12
        '
        Me.txtDisc_1_12.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.569999694824219R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_12.Name = "txtDisc_1_12"
        Me.txtDisc_1_12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_12.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_12.Style.Font.Bold = True
        Me.txtDisc_1_12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_12.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_12.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_12.StyleName = ""
        Me.txtDisc_1_12.Value = ""
        '
        'txtDisc_1_13
        '
        Me.txtDisc_1_13.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.309999465942383R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_13.Name = "txtDisc_1_13"
        Me.txtDisc_1_13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_13.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_13.Style.Font.Bold = True
        Me.txtDisc_1_13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_13.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_13.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_13.StyleName = ""
        Me.txtDisc_1_13.Value = ""
        '
        'txtDisc_1_14
        '
        Me.txtDisc_1_14.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.050000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_14.Name = "txtDisc_1_14"
        Me.txtDisc_1_14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_14.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_14.Style.Font.Bold = True
        Me.txtDisc_1_14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_14.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_14.StyleName = ""
        Me.txtDisc_1_14.Value = ""
        '
        'txtDisc_1_15
        '
        Me.txtDisc_1_15.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.789999961853027R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_15.Name = "txtDisc_1_15"
        Me.txtDisc_1_15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_15.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_15.Style.Font.Bold = True
        Me.txtDisc_1_15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_15.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_15.StyleName = ""
        Me.txtDisc_1_15.Value = ""
        '
        'txtDisc_1_16
        '
        Me.txtDisc_1_16.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.529999732971191R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_16.Name = "txtDisc_1_16"
        Me.txtDisc_1_16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_16.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_16.Style.Font.Bold = True
        Me.txtDisc_1_16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_16.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_16.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_16.StyleName = ""
        Me.txtDisc_1_16.Value = ""
        '
        'txtDisc_1_17
        '
        Me.txtDisc_1_17.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.270000457763672R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_17.Name = "txtDisc_1_17"
        Me.txtDisc_1_17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_17.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_17.Style.Font.Bold = True
        Me.txtDisc_1_17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_17.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_17.StyleName = ""
        Me.txtDisc_1_17.Value = ""
        '
        'txtDisc_1_18
        '
        Me.txtDisc_1_18.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.010000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_18.Name = "txtDisc_1_18"
        Me.txtDisc_1_18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_18.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_18.Style.Font.Bold = True
        Me.txtDisc_1_18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_18.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_18.StyleName = ""
        Me.txtDisc_1_18.Value = ""
        '
        'txtDisc_1_19
        '
        Me.txtDisc_1_19.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.75R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_19.Name = "txtDisc_1_19"
        Me.txtDisc_1_19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_19.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_19.Style.Font.Bold = True
        Me.txtDisc_1_19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_19.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_19.StyleName = ""
        Me.txtDisc_1_19.Value = ""
        '
        'txtDisc_1_20
        '
        Me.txtDisc_1_20.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.489999771118164R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_20.Name = "txtDisc_1_20"
        Me.txtDisc_1_20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_20.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_20.Style.Font.Bold = True
        Me.txtDisc_1_20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_20.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_20.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_20.StyleName = ""
        Me.txtDisc_1_20.Value = ""
        '
        'txtDisc_1_21
        '
        Me.txtDisc_1_21.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.229999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_21.Name = "txtDisc_1_21"
        Me.txtDisc_1_21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_21.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_21.Style.Font.Bold = True
        Me.txtDisc_1_21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_21.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_21.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_21.StyleName = ""
        Me.txtDisc_1_21.Value = ""
        '
        'txtDisc_1_22
        '
        Me.txtDisc_1_22.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.969999313354492R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_22.Name = "txtDisc_1_22"
        Me.txtDisc_1_22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_22.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_22.Style.Font.Bold = True
        Me.txtDisc_1_22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_22.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_22.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_22.StyleName = ""
        Me.txtDisc_1_22.Value = ""
        '
        'txtDisc_1_23
        '
        Me.txtDisc_1_23.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.709999084472656R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_23.Name = "txtDisc_1_23"
        Me.txtDisc_1_23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_23.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_23.Style.Font.Bold = True
        Me.txtDisc_1_23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_23.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_23.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_23.StyleName = ""
        Me.txtDisc_1_23.Value = ""
        '
        'txtDisc_1_24
        '
        Me.txtDisc_1_24.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.450000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_24.Name = "txtDisc_1_24"
        Me.txtDisc_1_24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_24.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_24.Style.Font.Bold = True
        Me.txtDisc_1_24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_24.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_24.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_24.StyleName = ""
        Me.txtDisc_1_24.Value = ""
        '
        'txtDisc_1_25
        '
        Me.txtDisc_1_25.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.190000534057617R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_25.Name = "txtDisc_1_25"
        Me.txtDisc_1_25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_25.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_25.Style.Font.Bold = True
        Me.txtDisc_1_25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_25.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_25.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_25.StyleName = ""
        Me.txtDisc_1_25.Value = ""
        '
        'txtDisc_1_26
        '
        Me.txtDisc_1_26.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisc_1_26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.93000030517578R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisc_1_26.Name = "txtDisc_1_26"
        Me.txtDisc_1_26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtDisc_1_26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc_1_26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc_1_26.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc_1_26.Style.Font.Bold = True
        Me.txtDisc_1_26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtDisc_1_26.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_26.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtDisc_1_26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc_1_26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc_1_26.StyleName = ""
        Me.txtDisc_1_26.Value = ""

    End Sub

End Class
