Namespace Relatorios.Alunos
Partial Public Class Subreport_P071
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for Telerik Reporting designer support
    '''</summary>
    Private Sub InitializeComponentPart12()
        '
        'TextBox328
        '
        Me.TextBox328.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox328.Name = "TextBox328"
        Me.TextBox328.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox328.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox328.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox328.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox328.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox328.Style.Color = System.Drawing.Color.Black
        Me.TextBox328.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox328.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox328.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox328.Value = "= VerificaSeEZero(Fields.FI_23)"
        '
        'TextBox330
        '
        Me.TextBox330.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox330.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.649999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox330.Name = "TextBox330"
        Me.TextBox330.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox330.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox330.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox330.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox330.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox330.Style.Color = System.Drawing.Color.Black
        Me.TextBox330.Style.Font.Bold = True
        Me.TextBox330.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox330.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox330.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox330.Value = "= VerificaSeEZero(Fields.FT_23)"
        '
        'TextBox331
        '
        Me.TextBox331.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox331.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.450000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox331.Name = "TextBox331"
        Me.TextBox331.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox331.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox331.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox331.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox331.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox331.Style.Color = System.Drawing.Color.Black
        Me.TextBox331.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox331.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox331.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox331.Value = "=VerificaSeEZero(Fields.FJ_24)"
        '
        'TextBox332
        '
        Me.TextBox332.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox332.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox332.Name = "TextBox332"
        Me.TextBox332.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox332.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox332.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox332.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox332.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox332.Style.Color = System.Drawing.Color.Black
        Me.TextBox332.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox332.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox332.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox332.Value = "= VerificaSeEZero(Fields.FI_24)"
        '
        'TextBox333
        '
        Me.TextBox333.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox333.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.55000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox333.Name = "TextBox333"
        Me.TextBox333.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox333.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox333.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox333.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox333.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox333.Style.Color = System.Drawing.Color.Black
        Me.TextBox333.Style.Font.Bold = True
        Me.TextBox333.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox333.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox333.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox333.Value = "= VerificaSeEZero(Fields.FT_24)"
        '
        'TextBox335
        '
        Me.TextBox335.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox335.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.350000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox335.Name = "TextBox335"
        Me.TextBox335.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox335.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox335.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox335.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox335.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox335.Style.Color = System.Drawing.Color.Black
        Me.TextBox335.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox335.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox335.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox335.Value = "=VerificaSeEZero(Fields.FJ_25)"
        '
        'TextBox336
        '
        Me.TextBox336.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox336.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox336.Name = "TextBox336"
        Me.TextBox336.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox336.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox336.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox336.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox336.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox336.Style.Color = System.Drawing.Color.Black
        Me.TextBox336.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox336.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox336.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox336.Value = "= VerificaSeEZero(Fields.FI_25)"
        '
        'TextBox337
        '
        Me.TextBox337.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox337.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.450000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox337.Name = "TextBox337"
        Me.TextBox337.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox337.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox337.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox337.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox337.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox337.Style.Color = System.Drawing.Color.Black
        Me.TextBox337.Style.Font.Bold = True
        Me.TextBox337.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox337.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox337.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox337.Value = "= VerificaSeEZero(Fields.FT_25)"
        '
        'TextBox339
        '
        Me.TextBox339.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox339.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.25R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox339.Name = "TextBox339"
        Me.TextBox339.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox339.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox339.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox339.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox339.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox339.Style.Color = System.Drawing.Color.Black
        Me.TextBox339.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox339.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox339.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox339.Value = "=VerificaSeEZero(Fields.FJ_26)"
        '
        'TextBox340
        '
        Me.TextBox340.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox340.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.80000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox340.Name = "TextBox340"
        Me.TextBox340.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox340.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox340.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox340.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox340.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox340.Style.Color = System.Drawing.Color.Black
        Me.TextBox340.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox340.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox340.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox340.Value = "= VerificaSeEZero(Fields.FI_26)"
        '
        'TextBox341
        '
        Me.TextBox341.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox341.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.350000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox341.Name = "TextBox341"
        Me.TextBox341.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox341.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox341.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox341.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox341.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox341.Style.Color = System.Drawing.Color.Black
        Me.TextBox341.Style.Font.Bold = True
        Me.TextBox341.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox341.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox341.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox341.Value = "= VerificaSeEZero(Fields.FT_26)"
        '
        'TextBox343
        '
        Me.TextBox343.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox343.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.150001525878906R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox343.Name = "TextBox343"
        Me.TextBox343.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox343.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox343.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox343.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox343.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox343.Style.Color = System.Drawing.Color.Black
        Me.TextBox343.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox343.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox343.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox343.Value = "=VerificaSeEZero(Fields.FJ_27)"
        '
        'TextBox344
        '
        Me.TextBox344.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox344.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox344.Name = "TextBox344"
        Me.TextBox344.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox344.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox344.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox344.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox344.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox344.Style.Color = System.Drawing.Color.Black
        Me.TextBox344.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox344.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox344.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox344.Value = "= VerificaSeEZero(Fields.FI_27)"
        '
        'TextBox345
        '
        Me.TextBox345.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox345.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(29.25R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox345.Name = "TextBox345"
        Me.TextBox345.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox345.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox345.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox345.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox345.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox345.Style.Color = System.Drawing.Color.Black
        Me.TextBox345.Style.Font.Bold = True
        Me.TextBox345.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox345.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox345.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox345.Value = "= VerificaSeEZero(Fields.FT_27)"
        '
        'TextBox348
        '
        Me.TextBox348.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox348.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.05000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox348.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox348.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox348.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox348.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox348.Style.Color = System.Drawing.Color.Black
        Me.TextBox348.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox348.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox348.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox348.Value = "=VerificaSeEZero(Fields.FJ_28)"
        '
        'TextBox349
        '
        Me.TextBox349.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox349.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox349.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox349.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox349.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox349.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox349.Style.Color = System.Drawing.Color.Black
        Me.TextBox349.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox349.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox349.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox349.Value = "= VerificaSeEZero(Fields.FI_28)"
        '
        'TextBox350
        '
        Me.TextBox350.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox350.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.150001525878906R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox350.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox350.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox350.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox350.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox350.Style.Color = System.Drawing.Color.Black
        Me.TextBox350.Style.Font.Bold = True
        Me.TextBox350.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox350.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox350.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox350.Value = "= VerificaSeEZero(Fields.FT_28)"
        '
        'TextBox352
        '
        Me.TextBox352.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox352.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.950000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox352.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox352.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox352.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox352.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox352.Style.Color = System.Drawing.Color.Black
        Me.TextBox352.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox352.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox352.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox352.Value = "=VerificaSeEZero(Fields.FJ_29)"
        '
        'TextBox353
        '
        Me.TextBox353.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox353.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox353.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox353.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox353.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox353.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox353.Style.Color = System.Drawing.Color.Black
        Me.TextBox353.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox353.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox353.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox353.Value = "= VerificaSeEZero(Fields.FI_29)"
        '
        'TextBox354
        '
        Me.TextBox354.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox354.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(33.04999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox354.Name = "TextBox354"
        Me.TextBox354.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox354.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox354.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox354.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox354.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox354.Style.Color = System.Drawing.Color.Black
        Me.TextBox354.Style.Font.Bold = True
        Me.TextBox354.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox354.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox354.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox354.Value = "= VerificaSeEZero(Fields.FT_29)"
        '
        'TextBox356
        '
        Me.TextBox356.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox356.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(33.85000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox356.Name = "TextBox356"
        Me.TextBox356.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox356.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox356.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox356.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox356.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox356.Style.Color = System.Drawing.Color.Black
        Me.TextBox356.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox356.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox356.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox356.Value = "=VerificaSeEZero(Fields.FJ_30)"
        '
        'TextBox357
        '
        Me.TextBox357.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox357.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.400001525878906R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox357.Name = "TextBox357"
        Me.TextBox357.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox357.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox357.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox357.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox357.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox357.Style.Color = System.Drawing.Color.Black
        Me.TextBox357.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox357.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox357.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox357.Value = "= VerificaSeEZero(Fields.FI_30)"
        '
        'TextBox358
        '
        Me.TextBox358.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox358.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.95000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox358.Name = "TextBox358"
        Me.TextBox358.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox358.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox358.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox358.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox358.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox358.Style.Color = System.Drawing.Color.Black
        Me.TextBox358.Style.Font.Bold = True
        Me.TextBox358.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox358.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox358.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox358.Value = "= VerificaSeEZero(Fields.FT_30)"
        '
        'TextBox359
        '
        Me.TextBox359.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox359.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.75R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox359.Name = "TextBox359"
        Me.TextBox359.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox359.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox359.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox359.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox359.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox359.Style.Color = System.Drawing.Color.Black
        Me.TextBox359.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox359.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox359.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox359.Value = "=Fields.T_FJ"
        '
        'TextBox361
        '
        Me.TextBox361.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox361.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.29999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox361.Name = "TextBox361"
        Me.TextBox361.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox361.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox361.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox361.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox361.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox361.Style.Color = System.Drawing.Color.Black
        Me.TextBox361.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox361.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox361.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox361.Value = "=Fields.T_FI"
        '
        'TextBox362
        '
        Me.TextBox362.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox362.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.85000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox362.Name = "TextBox362"
        Me.TextBox362.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.46750804781913757R))
        Me.TextBox362.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox362.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox362.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox362.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox362.Style.Color = System.Drawing.Color.Black
        Me.TextBox362.Style.Font.Bold = True
        Me.TextBox362.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox362.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox362.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox362.Value = "=Fields.T_FT"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229167461395264R)
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(1.3652396202087402R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1, Me.Panel1})
        Me.detail.KeepTogether = False
        Me.detail.Name = "detail"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(7.249999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8000014424324036R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8000014424324036R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8000014424324036R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8000004887580872R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8000004887580872R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8000004887580872R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8000004887580872R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8000004887580872R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8000014424324036R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8000014424324036R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8000014424324036R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.800001323223114R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.800001323223114R)))

    End Sub

End Class
End Namespace
