Partial Class P71b
    Inherits Telerik.Reporting.Report


    Private Sub InitializeComponentPart12()
        Me.TextBox411.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox411.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox411.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox411.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox411.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox411.Value = "= VerificaSeEZero(Fields.MR_18)"
        '
        'TextBox412
        '
        Me.TextBox412.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox412.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox412.Name = "TextBox412"
        Me.TextBox412.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox412.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox412.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox412.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox412.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox412.Style.Color = System.Drawing.Color.Black
        Me.TextBox412.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox412.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox412.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox412.Value = "= VerificaSeEZero(Fields.FT_18)"
        '
        'TextBox413
        '
        Me.TextBox413.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox413.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox413.Name = "TextBox413"
        Me.TextBox413.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox413.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox413.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox413.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox413.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox413.Style.Color = System.Drawing.Color.Green
        Me.TextBox413.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox413.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox413.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox413.Value = "= VerificaSeEZero(Fields.FJ_19)"
        '
        'TextBox414
        '
        Me.TextBox414.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox414.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox414.Name = "TextBox414"
        Me.TextBox414.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox414.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox414.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox414.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox414.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox414.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox414.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox414.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox414.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox414.Value = "= VerificaSeEZero(Fields.FI_19)"
        '
        'TextBox422
        '
        Me.TextBox422.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox422.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox422.Name = "TextBox422"
        Me.TextBox422.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox422.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox422.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox422.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox422.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox422.Style.Color = System.Drawing.Color.Green
        Me.TextBox422.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox422.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox422.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox422.Value = "= VerificaSeEZero(Fields.MC_19)"
        '
        'TextBox423
        '
        Me.TextBox423.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox423.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox423.Name = "TextBox423"
        Me.TextBox423.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox423.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox423.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox423.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox423.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox423.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox423.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox423.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox423.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox423.Value = "= VerificaSeEZero(Fields.MR_19)"
        '
        'TextBox424
        '
        Me.TextBox424.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox424.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox424.Name = "TextBox424"
        Me.TextBox424.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox424.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox424.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox424.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox424.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox424.Style.Color = System.Drawing.Color.Black
        Me.TextBox424.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox424.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox424.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox424.Value = "= VerificaSeEZero(Fields.FT_19)"
        '
        'TextBox426
        '
        Me.TextBox426.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox426.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox426.Name = "TextBox426"
        Me.TextBox426.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox426.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox426.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox426.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox426.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox426.Style.Color = System.Drawing.Color.Green
        Me.TextBox426.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox426.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox426.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox426.Value = "= VerificaSeEZero(Fields.FJ_20)"
        '
        'TextBox427
        '
        Me.TextBox427.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox427.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox427.Name = "TextBox427"
        Me.TextBox427.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox427.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox427.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox427.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox427.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox427.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox427.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox427.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox427.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox427.Value = "= VerificaSeEZero(Fields.FI_20)"
        '
        'TextBox428
        '
        Me.TextBox428.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox428.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox428.Name = "TextBox428"
        Me.TextBox428.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox428.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox428.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox428.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox428.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox428.Style.Color = System.Drawing.Color.Green
        Me.TextBox428.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox428.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox428.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox428.Value = "= VerificaSeEZero(Fields.MC_20)"
        '
        'TextBox429
        '
        Me.TextBox429.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox429.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox429.Name = "TextBox429"
        Me.TextBox429.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox429.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox429.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox429.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox429.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox429.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox429.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox429.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox429.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox429.Value = "= VerificaSeEZero(Fields.MR_20)"
        '
        'TextBox437
        '
        Me.TextBox437.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox437.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox437.Name = "TextBox437"
        Me.TextBox437.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox437.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox437.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox437.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox437.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox437.Style.Color = System.Drawing.Color.Black
        Me.TextBox437.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox437.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox437.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox437.Value = "= VerificaSeEZero(Fields.FT_20)"
        '
        'TextBox438
        '
        Me.TextBox438.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox438.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox438.Name = "TextBox438"
        Me.TextBox438.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox438.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox438.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox438.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox438.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox438.Style.Color = System.Drawing.Color.Green
        Me.TextBox438.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox438.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox438.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox438.Value = "= VerificaSeEZero(Fields.FJ_21)"
        '
        'TextBox439
        '
        Me.TextBox439.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox439.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox439.Name = "TextBox439"
        Me.TextBox439.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox439.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox439.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox439.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox439.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox439.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox439.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox439.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox439.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox439.Value = "= VerificaSeEZero(Fields.FI_21)"
        '
        'TextBox441
        '
        Me.TextBox441.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox441.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox441.Name = "TextBox441"
        Me.TextBox441.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox441.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox441.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox441.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox441.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox441.Style.Color = System.Drawing.Color.Green
        Me.TextBox441.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox441.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox441.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox441.Value = "= VerificaSeEZero(Fields.MC_21)"
        '
        'TextBox442
        '
        Me.TextBox442.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox442.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox442.Name = "TextBox442"
        Me.TextBox442.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox442.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox442.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox442.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox442.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox442.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox442.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox442.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox442.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox442.Value = "= VerificaSeEZero(Fields.MR_21)"
        '
        'TextBox443
        '
        Me.TextBox443.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox443.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox443.Name = "TextBox443"
        Me.TextBox443.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox443.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox443.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox443.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox443.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox443.Style.Color = System.Drawing.Color.Black
        Me.TextBox443.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox443.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox443.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox443.Value = "= VerificaSeEZero(Fields.FT_21)"
        '
        'TextBox444
        '
        Me.TextBox444.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox444.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(29.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox444.Name = "TextBox444"
        Me.TextBox444.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox444.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox444.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox444.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox444.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox444.Style.Color = System.Drawing.Color.Green
        Me.TextBox444.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox444.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox444.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox444.Value = "= VerificaSeEZero(Fields.FJ_22)"
        '
        'TextBox452
        '
        Me.TextBox452.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox452.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(29.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox452.Name = "TextBox452"
        Me.TextBox452.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox452.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox452.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox452.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox452.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox452.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox452.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox452.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox452.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox452.Value = "= VerificaSeEZero(Fields.FI_22)"
        '
        'TextBox453
        '
        Me.TextBox453.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox453.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox453.Name = "TextBox453"
        Me.TextBox453.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox453.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox453.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox453.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox453.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox453.Style.Color = System.Drawing.Color.Green
        Me.TextBox453.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox453.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox453.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox453.Value = "= VerificaSeEZero(Fields.MC_22)"
        '
        'TextBox454
        '
        Me.TextBox454.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox454.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox454.Name = "TextBox454"
        Me.TextBox454.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox454.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox454.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox454.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox454.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox454.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox454.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox454.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox454.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox454.Value = "= VerificaSeEZero(Fields.MR_22)"
        '
        'TextBox456
        '
        Me.TextBox456.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox456.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox456.Name = "TextBox456"
        Me.TextBox456.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox456.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox456.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox456.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox456.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox456.Style.Color = System.Drawing.Color.Black
        Me.TextBox456.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox456.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox456.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox456.Value = "= VerificaSeEZero(Fields.FT_22)"
        '
        'TextBox457
        '
        Me.TextBox457.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox457.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox457.Name = "TextBox457"
        Me.TextBox457.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox457.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox457.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox457.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox457.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox457.Style.Color = System.Drawing.Color.Green
        Me.TextBox457.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox457.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox457.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox457.Value = "= VerificaSeEZero(Fields.FJ_23)"
        '
        'TextBox458
        '
        Me.TextBox458.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox458.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox458.Name = "TextBox458"
        Me.TextBox458.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox458.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox458.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox458.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox458.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox458.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox458.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox458.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox458.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox458.Value = "= VerificaSeEZero(Fields.FI_23)"
        '
        'TextBox459
        '
        Me.TextBox459.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox459.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox459.Name = "TextBox459"
        Me.TextBox459.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox459.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox459.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox459.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox459.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox459.Style.Color = System.Drawing.Color.Green
        Me.TextBox459.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox459.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox459.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox459.Value = "= VerificaSeEZero(Fields.MC_23)"
        '
        'TextBox467
        '
        Me.TextBox467.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox467.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(33.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox467.Name = "TextBox467"
        Me.TextBox467.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox467.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox467.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox467.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox467.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox467.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox467.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox467.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox467.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox467.Value = "= VerificaSeEZero(Fields.MR_23)"
        '
        'TextBox468
        '
        Me.TextBox468.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox468.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(33.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox468.Name = "TextBox468"
        Me.TextBox468.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox468.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox468.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox468.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox468.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox468.Style.Color = System.Drawing.Color.Black
        Me.TextBox468.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox468.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox468.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox468.Value = "= VerificaSeEZero(Fields.FT_23)"
        '
        'TextBox469
        '
        Me.TextBox469.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox469.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox469.Name = "TextBox469"
        Me.TextBox469.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox469.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox469.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox469.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox469.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox469.Style.Color = System.Drawing.Color.Green
        Me.TextBox469.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox469.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox469.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox469.Value = "= VerificaSeEZero(Fields.FJ_24)"
        '
        'TextBox470
        '
        Me.TextBox470.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox470.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox470.Name = "TextBox470"
        Me.TextBox470.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox470.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox470.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox470.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox470.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox470.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox470.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox470.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox470.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox470.Value = "= VerificaSeEZero(Fields.FI_24)"
        '
        'TextBox471
        '
        Me.TextBox471.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox471.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox471.Name = "TextBox471"
        Me.TextBox471.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox471.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox471.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox471.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox471.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox471.Style.Color = System.Drawing.Color.Green
        Me.TextBox471.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox471.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox471.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox471.Value = "= VerificaSeEZero(Fields.MC_24)"
        '
        'TextBox472
        '
        Me.TextBox472.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox472.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox472.Name = "TextBox472"
        Me.TextBox472.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox472.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox472.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox472.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox472.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox472.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox472.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox472.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox472.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox472.Value = "= VerificaSeEZero(Fields.MR_24)"
        '
        'TextBox473
        '
        Me.TextBox473.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox473.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox473.Name = "TextBox473"
        Me.TextBox473.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox473.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox473.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox473.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox473.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox473.Style.Color = System.Drawing.Color.Black
        Me.TextBox473.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox473.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox473.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox473.Value = "= VerificaSeEZero(Fields.FT_24)"
        '
        'TextBox474
        '
        Me.TextBox474.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox474.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox474.Name = "TextBox474"
        Me.TextBox474.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox474.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox474.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox474.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox474.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid

    End Sub

End Class
