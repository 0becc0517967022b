Partial Class P16
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart10()
        Dim FormattingRule18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule19 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule20 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule21 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox103
        '
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox103.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox103.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox103.Value = "=DblToString(TryDbl(Fields.M15))"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox8, Me.TextBox9, Me.TextBox14, Me.TextBox21, Me.TextBox28, Me.TextBox35, Me.TextBox42, Me.TextBox49, Me.TextBox56, Me.TextBox63, Me.TextBox70, Me.TextBox76, Me.TextBox84, Me.TextBox91, Me.TextBox98, Me.TextBox113, Me.TextBox168, Me.TextBox172, Me.TextBox176, Me.TextBox180, Me.TextBox184, Me.TextBox188, Me.TextBox192, Me.TextBox196, Me.TextBox200, Me.TextBox204, Me.TextBox208, Me.TextBox212, Me.TextBox216, Me.TextBox220, Me.TextBox224, Me.TextBox228, Me.TextBox375, Me.TextBox426, Me.TextBox428, Me.TextBox430, Me.TextBox431, Me.TextBox432, Me.TextBox433, Me.TextBox434, Me.TextBox435, Me.TextBox436, Me.TextBox437, Me.TextBox438, Me.TextBox439, Me.TextBox440, Me.TextBox441})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6900057792663574R), Telerik.Reporting.Drawing.Unit.Cm(1.6001999378204346R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(24.009794235229492R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.Panel1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.Panel1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox8
        '
        Me.TextBox8.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox8.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Color = System.Drawing.Color.Green
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "=Fields.Total_C1"
        '
        'TextBox9
        '
        Me.TextBox9.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox9.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "=Fields.Total_A1"
        '
        'TextBox14
        '
        Me.TextBox14.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox14.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "=Fields.Total_M1"
        '
        'TextBox21
        '
        Me.TextBox21.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox21.Style.Color = System.Drawing.Color.Green
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox21.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox21.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "=Fields.Total_C2"
        '
        'TextBox28
        '
        Me.TextBox28.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox28.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox28.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "=Fields.Total_A2"
        '
        'TextBox35
        '
        Me.TextBox35.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox35.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox35.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "=Fields.Total_M2"
        '
        'TextBox42
        '
        Me.TextBox42.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox42.Style.Color = System.Drawing.Color.Green
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox42.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox42.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "=Fields.Total_C3"
        '
        'TextBox49
        '
        Me.TextBox49.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox49.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox49.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox49.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.Value = "=Fields.Total_A3"
        '
        'TextBox56
        '
        Me.TextBox56.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox56.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox56.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox56.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox56.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.Value = "=Fields.Total_M3"
        '
        'TextBox63
        '
        Me.TextBox63.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox63.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox63.Style.Color = System.Drawing.Color.Green
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox63.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox63.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.Value = "=Fields.Total_C4"
        '
        'TextBox70
        '
        Me.TextBox70.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox70.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox70.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox70.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox70.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.Value = "=Fields.Total_A4"
        '
        'TextBox76
        '
        Me.TextBox76.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox76.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox76.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox76.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox76.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox76.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox76.Value = "=Fields.Total_M4"
        '
        'TextBox84
        '
        Me.TextBox84.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox84.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox84.Style.Color = System.Drawing.Color.Green
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox84.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox84.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox84.Value = "=Fields.Total_C5"
        '
        'TextBox91
        '
        Me.TextBox91.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox91.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox91.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox91.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox91.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox91.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "=Fields.Total_A5"
        '
        'TextBox98
        '
        Me.TextBox98.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox98.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox98.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox98.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox98.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox98.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox98.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox98.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox98.Value = "=Fields.Total_M5"
        '
        'TextBox113
        '
        Me.TextBox113.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox113.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox113.Style.Color = System.Drawing.Color.Green
        Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox113.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox113.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox113.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox113.Value = "=Fields.Total_C6"
        '
        'TextBox168
        '
        Me.TextBox168.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox168.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox168.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox168.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox168.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox168.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox168.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox168.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox168.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox168.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox168.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox168.Value = "=Fields.Total_A6"
        '
        'TextBox172
        '
        Me.TextBox172.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox172.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox172.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox172.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox172.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox172.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox172.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox172.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox172.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox172.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox172.Value = "=Fields.Total_M6"
        '
        'TextBox176
        '
        Me.TextBox176.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox176.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox176.Style.Color = System.Drawing.Color.Green
        Me.TextBox176.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox176.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox176.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox176.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox176.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox176.Value = "=Fields.Total_C7"
        '
        'TextBox180
        '
        Me.TextBox180.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox180.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox180.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox180.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox180.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox180.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox180.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox180.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox180.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox180.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox180.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox180.Value = "=Fields.Total_A7"
        '
        'FormattingRule18
        '
        FormattingRule18.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule18.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        '
        'TextBox184
        '
        Me.TextBox184.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule18})
        Me.TextBox184.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox184.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox184.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox184.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox184.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox184.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox184.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox184.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox184.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox184.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox184.Value = "=Fields.Total_M7"
        '
        'TextBox188
        '
        Me.TextBox188.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox188.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox188.Style.Color = System.Drawing.Color.Green
        Me.TextBox188.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox188.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox188.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox188.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox188.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox188.Value = "=Fields.Total_C8"
        '
        'TextBox192
        '
        Me.TextBox192.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox192.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox192.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox192.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox192.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox192.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox192.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox192.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox192.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox192.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox192.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox192.Value = "=Fields.Total_A8"
        '
        'FormattingRule19
        '
        FormattingRule19.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule19.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        '
        'TextBox196
        '
        Me.TextBox196.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule19})
        Me.TextBox196.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox196.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox196.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox196.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox196.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox196.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox196.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox196.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox196.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox196.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox196.Value = "=Fields.Total_M8"
        '
        'TextBox200
        '
        Me.TextBox200.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox200.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox200.Style.Color = System.Drawing.Color.Green
        Me.TextBox200.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox200.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox200.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox200.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox200.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox200.Value = "=Fields.Total_C9"
        '
        'TextBox204
        '
        Me.TextBox204.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox204.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox204.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox204.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox204.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox204.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox204.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox204.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox204.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox204.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox204.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox204.Value = "=Fields.Total_A9"
        '
        'FormattingRule20
        '
        FormattingRule20.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule20.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        '
        'TextBox208
        '
        Me.TextBox208.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule20})
        Me.TextBox208.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox208.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox208.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox208.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox208.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox208.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox208.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox208.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox208.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox208.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox208.Value = "=Fields.Total_M9"
        '
        'TextBox212
        '
        Me.TextBox212.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox212.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox212.Style.Color = System.Drawing.Color.Green
        Me.TextBox212.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox212.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox212.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox212.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox212.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox212.Value = "=Fields.Total_C10"
        '
        'TextBox216
        '
        Me.TextBox216.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox216.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox216.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox216.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox216.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox216.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox216.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox216.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox216.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox216.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox216.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox216.Value = "=Fields.Total_A10"
        '
        'FormattingRule21
        '
        FormattingRule21.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule21.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        '
        'TextBox220
        '
        Me.TextBox220.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule21})
        Me.TextBox220.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox220.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox220.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox220.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
    End Sub
End Class
