Partial Class P110
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart3()
        '
        'TextBox257
        '
        Me.TextBox257.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox257.Style.Color = System.Drawing.Color.Navy
        Me.TextBox257.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox257.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox257.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox257.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox257.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox257.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox257.Value = "Obs"
        '
        'Panel13
        '
        Me.Panel13.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.Panel13.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox258, Me.TextBox259, Me.TextBox260, Me.TextBox261})
        Me.Panel13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997317790985R))
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'TextBox258
        '
        Me.TextBox258.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox258.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox258.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox258.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox258.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox258.Style.Color = System.Drawing.Color.Navy
        Me.TextBox258.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox258.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox258.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox258.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox258.Value = "=Fields.Disciplina10"
        '
        'TextBox259
        '
        Me.TextBox259.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox259.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox259.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox259.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox259.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox259.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox259.Style.Color = System.Drawing.Color.Navy
        Me.TextBox259.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox259.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox259.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox259.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox259.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox259.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox259.Value = "CF"
        '
        'TextBox260
        '
        Me.TextBox260.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox260.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox260.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox260.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox260.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox260.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox260.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox260.Style.Color = System.Drawing.Color.Navy
        Me.TextBox260.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox260.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox260.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox260.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox260.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox260.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox260.Value = "Faltas"
        '
        'TextBox261
        '
        Me.TextBox261.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox261.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox261.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox261.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox261.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox261.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox261.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox261.Style.Color = System.Drawing.Color.Navy
        Me.TextBox261.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox261.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox261.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox261.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox261.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox261.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox261.Value = "Obs"
        '
        'Panel14
        '
        Me.Panel14.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.Panel14.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox262, Me.TextBox263, Me.TextBox264, Me.TextBox265})
        Me.Panel14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997317790985R))
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'TextBox262
        '
        Me.TextBox262.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox262.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox262.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox262.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox262.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox262.Style.Color = System.Drawing.Color.Navy
        Me.TextBox262.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox262.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox262.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox262.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox262.Value = "=Fields.Disciplina11"
        '
        'TextBox263
        '
        Me.TextBox263.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox263.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox263.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox263.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox263.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox263.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox263.Style.Color = System.Drawing.Color.Navy
        Me.TextBox263.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox263.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox263.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox263.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox263.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox263.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox263.Value = "CF"
        '
        'TextBox264
        '
        Me.TextBox264.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox264.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox264.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox264.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox264.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox264.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox264.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox264.Style.Color = System.Drawing.Color.Navy
        Me.TextBox264.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox264.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox264.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox264.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox264.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox264.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox264.Value = "Faltas"
        '
        'TextBox265
        '
        Me.TextBox265.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox265.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox265.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox265.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox265.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox265.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox265.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox265.Style.Color = System.Drawing.Color.Navy
        Me.TextBox265.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox265.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox265.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox265.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox265.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox265.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox265.Value = "Obs"
        '
        'Panel15
        '
        Me.Panel15.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.Panel15.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox266, Me.TextBox267, Me.TextBox268, Me.TextBox269})
        Me.Panel15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997317790985R))
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'TextBox266
        '
        Me.TextBox266.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox266.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox266.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox266.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox266.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox266.Style.Color = System.Drawing.Color.Navy
        Me.TextBox266.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox266.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox266.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox266.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox266.Value = "=Fields.Disciplina12"
        '
        'TextBox267
        '
        Me.TextBox267.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox267.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox267.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox267.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox267.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox267.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox267.Style.Color = System.Drawing.Color.Navy
        Me.TextBox267.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox267.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox267.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox267.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox267.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox267.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox267.Value = "CF"
        '
        'TextBox268
        '
        Me.TextBox268.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox268.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox268.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox268.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox268.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox268.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox268.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox268.Style.Color = System.Drawing.Color.Navy
        Me.TextBox268.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox268.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox268.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox268.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox268.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox268.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox268.Value = "Faltas"
        '
        'TextBox269
        '
        Me.TextBox269.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox269.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox269.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox269.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox269.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox269.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox269.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox269.Style.Color = System.Drawing.Color.Navy
        Me.TextBox269.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox269.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox269.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox269.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox269.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox269.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox269.Value = "Obs"
        '
        'Panel16
        '
        Me.Panel16.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.Panel16.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox270, Me.TextBox271, Me.TextBox272, Me.TextBox273})
        Me.Panel16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997317790985R))
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'TextBox270
        '
        Me.TextBox270.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox270.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox270.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox270.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox270.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox270.Style.Color = System.Drawing.Color.Navy
        Me.TextBox270.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox270.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox270.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox270.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox270.Value = "=Fields.Disciplina13"
        '
        'TextBox271
        '
        Me.TextBox271.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox271.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox271.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox271.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox271.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox271.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox271.Style.Color = System.Drawing.Color.Navy
        Me.TextBox271.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox271.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox271.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox271.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox271.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox271.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox271.Value = "CF"
        '
        'TextBox272
        '
        Me.TextBox272.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox272.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox272.Name = "TextBox272"
        Me.TextBox272.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox272.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox272.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox272.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox272.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox272.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox272.Style.Color = System.Drawing.Color.Navy
        Me.TextBox272.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox272.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox272.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox272.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox272.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox272.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox272.Value = "Faltas"
        '
        'TextBox273
        '
        Me.TextBox273.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox273.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox273.Name = "TextBox273"
        Me.TextBox273.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox273.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox273.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox273.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox273.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox273.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox273.Style.Color = System.Drawing.Color.Navy
        Me.TextBox273.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox273.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox273.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox273.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox273.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox273.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox273.Value = "Obs"
        '
        'Panel17
        '
        Me.Panel17.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.Panel17.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox274, Me.TextBox275, Me.TextBox276, Me.TextBox277})
        Me.Panel17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997317790985R))
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'TextBox274
        '
        Me.TextBox274.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox274.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox274.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox274.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox274.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox274.Style.Color = System.Drawing.Color.Navy
        Me.TextBox274.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox274.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox274.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox274.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox274.Value = "=Fields.Disciplina14"
        '
        'TextBox275
        '
        Me.TextBox275.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox275.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox275.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox275.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox275.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox275.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox275.Style.Color = System.Drawing.Color.Navy
        Me.TextBox275.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox275.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox275.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox275.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox275.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox275.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox275.Value = "CF"
        '
        'TextBox276
        '
        Me.TextBox276.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox276.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox276.Name = "TextBox276"
        Me.TextBox276.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox276.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox276.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox276.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox276.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox276.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox276.Style.Color = System.Drawing.Color.Navy
        Me.TextBox276.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox276.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox276.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox276.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox276.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox276.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox276.Value = "Faltas"
        '
        'TextBox277
        '
        Me.TextBox277.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox277.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox277.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox277.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox277.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox277.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox277.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox277.Style.Color = System.Drawing.Color.Navy
        Me.TextBox277.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox277.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox277.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox277.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox277.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox277.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox277.Value = "Obs"
        '
        'Panel18
        '
        Me.Panel18.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.Panel18.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox278, Me.TextBox279, Me.TextBox280, Me.TextBox281})
        Me.Panel18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997317790985R))
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'TextBox278
        '
        Me.TextBox278.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox278.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox278.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox278.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox278.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox278.Style.Color = System.Drawing.Color.Navy
        Me.TextBox278.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox278.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox278.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox278.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox278.Value = "=Fields.Disciplina15"
        '
        'TextBox279
        '
        Me.TextBox279.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox279.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox279.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox279.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox279.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox279.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox279.Style.Color = System.Drawing.Color.Navy
        Me.TextBox279.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox279.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox279.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox279.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox279.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox279.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox279.Value = "CF"
        '
        'TextBox280
        '
        Me.TextBox280.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox280.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox280.Name = "TextBox280"
        Me.TextBox280.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox280.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox280.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox280.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox280.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox280.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox280.Style.Color = System.Drawing.Color.Navy
        Me.TextBox280.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox280.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox280.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox280.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox280.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox280.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox280.Value = "Faltas"
        '
        'TextBox281
        '
        Me.TextBox281.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox281.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox281.Name = "TextBox281"
        Me.TextBox281.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox281.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox281.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox281.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox281.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
    End Sub
End Class
