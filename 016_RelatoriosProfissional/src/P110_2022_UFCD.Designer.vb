Partial Class P110_2022_UFCD
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart2()
        Me.TextBox91.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox91.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox91.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox91.Style.Color = System.Drawing.Color.Navy
        Me.TextBox91.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox91.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox91.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "Obs"
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9499999284744263R), Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R))
        Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox27.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox27.Style.Color = System.Drawing.Color.Navy
        Me.TextBox27.Style.Font.Name = "Arial"
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "= ReportItem.Parent.Parent.DataObject.Modulo7"
        '
        'TextBox92
        '
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6500000357627869R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox92.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox92.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox92.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox92.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox92.Style.Color = System.Drawing.Color.Navy
        Me.TextBox92.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox92.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox92.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.Value = "CF"
        '
        'TextBox137
        '
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499999165534973R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox137.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox137.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox137.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox137.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox137.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox137.Style.Color = System.Drawing.Color.Navy
        Me.TextBox137.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox137.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox137.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox137.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox137.Value = "Flt"
        '
        'TextBox93
        '
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499999165534973R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox93.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox93.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox93.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox93.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox93.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox93.Style.Color = System.Drawing.Color.Navy
        Me.TextBox93.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox93.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox93.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox93.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox93.Value = "Obs"
        '
        'TextBox31
        '
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.950000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox31.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox31.Style.Color = System.Drawing.Color.Navy
        Me.TextBox31.Style.Font.Name = "Arial"
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "= ReportItem.Parent.Parent.DataObject.Modulo8"
        '
        'TextBox94
        '
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6500000357627869R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox94.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox94.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox94.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox94.Style.Color = System.Drawing.Color.Navy
        Me.TextBox94.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox94.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox94.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.Value = "CF"
        '
        'TextBox139
        '
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499999165534973R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox139.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox139.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox139.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox139.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox139.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox139.Style.Color = System.Drawing.Color.Navy
        Me.TextBox139.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox139.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox139.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox139.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox139.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox139.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox139.Value = "Flt"
        '
        'TextBox95
        '
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox95.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox95.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox95.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox95.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox95.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox95.Style.Color = System.Drawing.Color.Navy
        Me.TextBox95.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox95.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox95.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox95.Value = "Obs"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.950000524520874R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox13.Style.Font.Name = "Arial"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "= ReportItem.Parent.Parent.DataObject.Modulo9"
        '
        'TextBox96
        '
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox96.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox96.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox96.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox96.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox96.Style.Color = System.Drawing.Color.Navy
        Me.TextBox96.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox96.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox96.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox96.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox96.Value = "CF"
        '
        'TextBox60
        '
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R))
        Me.TextBox60.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox60.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox60.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox60.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox60.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox60.Style.Color = System.Drawing.Color.Navy
        Me.TextBox60.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox60.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox60.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "Flt"
        '
        'TextBox97
        '
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox97.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox97.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox97.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox97.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox97.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox97.Style.Color = System.Drawing.Color.Navy
        Me.TextBox97.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox97.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox97.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox97.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox97.Value = "Obs"
        '
        'TextBox29
        '
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9499996900558472R), Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R))
        Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox29.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox29.Style.Color = System.Drawing.Color.Navy
        Me.TextBox29.Style.Font.Name = "Arial"
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "= ReportItem.Parent.Parent.DataObject.Modulo10"
        '
        'TextBox98
        '
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox98.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox98.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox98.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox98.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox98.Style.Color = System.Drawing.Color.Navy
        Me.TextBox98.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox98.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox98.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox98.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox98.Value = "CF"
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox42.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox42.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox42.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox42.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox42.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox42.Style.Color = System.Drawing.Color.Navy
        Me.TextBox42.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox42.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox42.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "Flt"
        '
        'TextBox99
        '
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox99.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox99.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox99.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox99.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox99.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox99.Style.Color = System.Drawing.Color.Navy
        Me.TextBox99.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox99.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox99.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox99.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox99.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox99.Value = "Obs"
        '
        'TextBox37
        '
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9499996900558472R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox37.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox37.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox37.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox37.Style.Color = System.Drawing.Color.Navy
        Me.TextBox37.Style.Font.Name = "Arial"
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "= ReportItem.Parent.Parent.DataObject.Modulo11"
        '
        'TextBox100
        '
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6500000357627869R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox100.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox100.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox100.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox100.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox100.Style.Color = System.Drawing.Color.Navy
        Me.TextBox100.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox100.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox100.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.Value = "CF"
        '
        'TextBox56
        '
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox56.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox56.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox56.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox56.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox56.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox56.Style.Color = System.Drawing.Color.Navy
        Me.TextBox56.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox56.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox56.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.Value = "Flt"
        '
        'TextBox101
        '
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox101.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox101.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox101.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox101.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox101.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox101.Style.Color = System.Drawing.Color.Navy
        Me.TextBox101.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox101.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox101.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox101.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox101.Value = "Obs"
        '
        'TextBox44
        '
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9499996900558472R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox44.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox44.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox44.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox44.Style.Color = System.Drawing.Color.Navy
        Me.TextBox44.Style.Font.Name = "Arial"
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "= ReportItem.Parent.Parent.DataObject.Modulo12"
        '
        'TextBox102
        '
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox102.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox102.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox102.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox102.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox102.Style.Color = System.Drawing.Color.Navy
        Me.TextBox102.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox102.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox102.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox102.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox102.Value = "CF"
        '
        'TextBox52
        '
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R))
        Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox52.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox52.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox52.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox52.Style.Color = System.Drawing.Color.Navy
        Me.TextBox52.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox52.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox52.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "Flt"
        '
        'TextBox103
        '
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox103.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox103.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox103.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox103.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox103.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox103.Style.Color = System.Drawing.Color.Navy
        Me.TextBox103.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox103.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox103.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox103.Value = "Obs"
        '
        'TextBox48
        '
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9499995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R))
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox48.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox48.Style.Color = System.Drawing.Color.Navy
        Me.TextBox48.Style.Font.Name = "Arial"
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.Value = "= ReportItem.Parent.Parent.DataObject.Modulo13"
        '
        'TextBox104
        '
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499999165534973R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox104.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox104.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox104.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox104.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox104.Style.Color = System.Drawing.Color.Navy
        Me.TextBox104.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox104.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox104.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox104.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox104.Value = "CF"
        '
        'TextBox54
        '
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6500000357627869R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox54.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox54.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox54.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox54.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox54.Style.Color = System.Drawing.Color.Navy
        Me.TextBox54.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox54.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox54.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = "Flt"
        '
        'TextBox105
        '
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499999165534973R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox105.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox105.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox105.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox105.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox105.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox105.Style.Color = System.Drawing.Color.Navy
        Me.TextBox105.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox105.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox105.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox105.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox105.Value = "Obs"
        '
        'TextBox21
        '
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9499996900558472R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox21.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox21.Style.Color = System.Drawing.Color.Navy
        Me.TextBox21.Style.Font.Name = "Arial"
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "= ReportItem.Parent.Parent.DataObject.Modulo14"
        '
        'TextBox106
        '
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox106.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox106.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox106.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox106.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox106.Style.Color = System.Drawing.Color.Navy
        Me.TextBox106.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox106.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox106.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox106.Value = "CF"
        '
        'TextBox55
        '
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox55.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox55.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox55.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox55.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox55.Style.Color = System.Drawing.Color.Navy
        Me.TextBox55.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox55.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox55.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.Value = "Flt"
        '
        'TextBox107
        '
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6500000357627869R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox107.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox107.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox107.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox107.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox107.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox107.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox107.Style.Color = System.Drawing.Color.Navy
        Me.TextBox107.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox107.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox107.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox107.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox107.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox107.Value = "Obs"
        '
        'TextBox50
        '
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9499996900558472R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox50.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox50.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox50.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox50.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox50.Style.Color = System.Drawing.Color.Navy
        Me.TextBox50.Style.Font.Name = "Arial"
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)

    End Sub
End Class
