Partial Class P71b
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart11()
        '
        'TextBox208
        '
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox208.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox208.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox208.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox208.Style.Color = System.Drawing.Color.Green
        Me.TextBox208.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox208.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox208.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox208.Value = "=VerificaSeEZero(Fields.T_MC)"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox348, Me.TextBox350, Me.TextBox351, Me.TextBox352, Me.TextBox353, Me.TextBox361, Me.TextBox362, Me.TextBox363, Me.TextBox365, Me.TextBox366, Me.TextBox367, Me.TextBox368, Me.TextBox377, Me.TextBox378, Me.TextBox379, Me.TextBox381, Me.TextBox382, Me.TextBox383, Me.TextBox384, Me.TextBox392, Me.TextBox393, Me.TextBox394, Me.TextBox396, Me.TextBox397, Me.TextBox398, Me.TextBox399, Me.TextBox407, Me.TextBox408, Me.TextBox409, Me.TextBox411, Me.TextBox412, Me.TextBox413, Me.TextBox414, Me.TextBox422, Me.TextBox423, Me.TextBox424, Me.TextBox426, Me.TextBox427, Me.TextBox428, Me.TextBox429, Me.TextBox437, Me.TextBox438, Me.TextBox439, Me.TextBox441, Me.TextBox442, Me.TextBox443, Me.TextBox444, Me.TextBox452, Me.TextBox453, Me.TextBox454, Me.TextBox456, Me.TextBox457, Me.TextBox458, Me.TextBox459, Me.TextBox467, Me.TextBox468, Me.TextBox469, Me.TextBox470, Me.TextBox471, Me.TextBox472, Me.TextBox473, Me.TextBox474, Me.TextBox475, Me.TextBox476, Me.TextBox477, Me.TextBox478})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010335286060580984R), Telerik.Reporting.Drawing.Unit.Cm(3.000300407409668R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(40.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        '
        'TextBox348
        '
        Me.TextBox348.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox348.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.449999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox348.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox348.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox348.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox348.Style.Color = System.Drawing.Color.Gray
        Me.TextBox348.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox348.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox348.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox348.Value = "Totais"
        '
        'TextBox350
        '
        Me.TextBox350.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox350.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.449999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox350.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox350.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox350.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox350.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox350.Style.Color = System.Drawing.Color.Green
        Me.TextBox350.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox350.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox350.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox350.Value = "= VerificaSeEZero(Fields.FJ_13)"
        '
        'TextBox351
        '
        Me.TextBox351.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox351.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.949999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox351.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox351.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox351.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox351.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox351.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox351.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox351.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox351.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox351.Value = "= VerificaSeEZero(Fields.FI_13)"
        '
        'TextBox352
        '
        Me.TextBox352.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox352.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.449999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox352.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox352.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox352.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox352.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox352.Style.Color = System.Drawing.Color.Green
        Me.TextBox352.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox352.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox352.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox352.Value = "= VerificaSeEZero(Fields.MC_13)"
        '
        'TextBox353
        '
        Me.TextBox353.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox353.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.949999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox353.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox353.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox353.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox353.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox353.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox353.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox353.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox353.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox353.Value = "= VerificaSeEZero(Fields.MR_13)"
        '
        'TextBox361
        '
        Me.TextBox361.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox361.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.449999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox361.Name = "TextBox361"
        Me.TextBox361.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox361.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox361.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox361.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox361.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox361.Style.Color = System.Drawing.Color.Black
        Me.TextBox361.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox361.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox361.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox361.Value = "= VerificaSeEZero(Fields.FT_13)"
        '
        'TextBox362
        '
        Me.TextBox362.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox362.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.949999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox362.Name = "TextBox362"
        Me.TextBox362.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox362.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox362.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox362.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox362.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox362.Style.Color = System.Drawing.Color.Green
        Me.TextBox362.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox362.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox362.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox362.Value = "= VerificaSeEZero(Fields.FJ_14)"
        '
        'TextBox363
        '
        Me.TextBox363.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox363.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.449999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox363.Name = "TextBox363"
        Me.TextBox363.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox363.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox363.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox363.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox363.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox363.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox363.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox363.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox363.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox363.Value = "= VerificaSeEZero(Fields.FI_14)"
        '
        'TextBox365
        '
        Me.TextBox365.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox365.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.949999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox365.Name = "TextBox365"
        Me.TextBox365.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox365.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox365.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox365.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox365.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox365.Style.Color = System.Drawing.Color.Green
        Me.TextBox365.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox365.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox365.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox365.Value = "= VerificaSeEZero(Fields.MC_14)"
        '
        'TextBox366
        '
        Me.TextBox366.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox366.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.449999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox366.Name = "TextBox366"
        Me.TextBox366.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox366.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox366.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox366.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox366.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox366.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox366.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox366.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox366.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox366.Value = "= VerificaSeEZero(Fields.MR_14)"
        '
        'TextBox367
        '
        Me.TextBox367.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox367.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.949999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox367.Name = "TextBox367"
        Me.TextBox367.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox367.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox367.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox367.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox367.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox367.Style.Color = System.Drawing.Color.Black
        Me.TextBox367.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox367.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox367.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox367.Value = "= VerificaSeEZero(Fields.FT_14)"
        '
        'TextBox368
        '
        Me.TextBox368.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox368.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox368.Name = "TextBox368"
        Me.TextBox368.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox368.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox368.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox368.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox368.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox368.Style.Color = System.Drawing.Color.Green
        Me.TextBox368.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox368.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox368.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox368.Value = "= VerificaSeEZero(Fields.FJ_15)"
        '
        'TextBox377
        '
        Me.TextBox377.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox377.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox377.Name = "TextBox377"
        Me.TextBox377.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox377.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox377.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox377.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox377.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox377.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox377.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox377.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox377.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox377.Value = "= VerificaSeEZero(Fields.FI_15)"
        '
        'TextBox378
        '
        Me.TextBox378.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox378.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox378.Name = "TextBox378"
        Me.TextBox378.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox378.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox378.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox378.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox378.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox378.Style.Color = System.Drawing.Color.Green
        Me.TextBox378.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox378.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox378.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox378.Value = "= VerificaSeEZero(Fields.MC_15)"
        '
        'TextBox379
        '
        Me.TextBox379.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox379.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox379.Name = "TextBox379"
        Me.TextBox379.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox379.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox379.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox379.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox379.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox379.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox379.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox379.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox379.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox379.Value = "= VerificaSeEZero(Fields.MR_15)"
        '
        'TextBox381
        '
        Me.TextBox381.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox381.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox381.Name = "TextBox381"
        Me.TextBox381.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox381.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox381.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox381.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox381.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox381.Style.Color = System.Drawing.Color.Black
        Me.TextBox381.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox381.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox381.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox381.Value = "= VerificaSeEZero(Fields.FT_15)"
        '
        'TextBox382
        '
        Me.TextBox382.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox382.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox382.Name = "TextBox382"
        Me.TextBox382.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox382.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox382.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox382.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox382.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox382.Style.Color = System.Drawing.Color.Green
        Me.TextBox382.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox382.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox382.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox382.Value = "= VerificaSeEZero(Fields.FJ_16)"
        '
        'TextBox383
        '
        Me.TextBox383.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox383.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox383.Name = "TextBox383"
        Me.TextBox383.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox383.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox383.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox383.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox383.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox383.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox383.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox383.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox383.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox383.Value = "= VerificaSeEZero(Fields.FI_16)"
        '
        'TextBox384
        '
        Me.TextBox384.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox384.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox384.Name = "TextBox384"
        Me.TextBox384.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox384.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox384.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox384.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox384.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox384.Style.Color = System.Drawing.Color.Green
        Me.TextBox384.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox384.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox384.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox384.Value = "= VerificaSeEZero(Fields.MC_16)"
        '
        'TextBox392
        '
        Me.TextBox392.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox392.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox392.Name = "TextBox392"
        Me.TextBox392.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox392.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox392.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox392.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox392.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox392.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox392.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox392.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox392.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox392.Value = "= VerificaSeEZero(Fields.MR_16)"
        '
        'TextBox393
        '
        Me.TextBox393.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox393.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox393.Name = "TextBox393"
        Me.TextBox393.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox393.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox393.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox393.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox393.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox393.Style.Color = System.Drawing.Color.Black
        Me.TextBox393.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox393.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox393.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox393.Value = "= VerificaSeEZero(Fields.FT_16)"
        '
        'TextBox394
        '
        Me.TextBox394.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox394.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox394.Name = "TextBox394"
        Me.TextBox394.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox394.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox394.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox394.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox394.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox394.Style.Color = System.Drawing.Color.Green
        Me.TextBox394.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox394.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox394.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox394.Value = "= VerificaSeEZero(Fields.FJ_17)"
        '
        'TextBox396
        '
        Me.TextBox396.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox396.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox396.Name = "TextBox396"
        Me.TextBox396.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox396.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox396.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox396.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox396.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox396.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox396.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox396.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox396.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox396.Value = "= VerificaSeEZero(Fields.FI_17)"
        '
        'TextBox397
        '
        Me.TextBox397.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox397.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox397.Name = "TextBox397"
        Me.TextBox397.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox397.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox397.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox397.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox397.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox397.Style.Color = System.Drawing.Color.Green
        Me.TextBox397.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox397.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox397.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox397.Value = "= VerificaSeEZero(Fields.MC_17)"
        '
        'TextBox398
        '
        Me.TextBox398.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox398.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox398.Name = "TextBox398"
        Me.TextBox398.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox398.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox398.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox398.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox398.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox398.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox398.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox398.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox398.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox398.Value = "= VerificaSeEZero(Fields.MR_17)"
        '
        'TextBox399
        '
        Me.TextBox399.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox399.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox399.Name = "TextBox399"
        Me.TextBox399.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox399.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox399.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox399.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox399.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox399.Style.Color = System.Drawing.Color.Black
        Me.TextBox399.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox399.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox399.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox399.Value = "= VerificaSeEZero(Fields.FT_17)"
        '
        'TextBox407
        '
        Me.TextBox407.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox407.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox407.Name = "TextBox407"
        Me.TextBox407.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox407.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox407.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox407.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox407.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox407.Style.Color = System.Drawing.Color.Green
        Me.TextBox407.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox407.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox407.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox407.Value = "= VerificaSeEZero(Fields.FJ_18)"
        '
        'TextBox408
        '
        Me.TextBox408.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox408.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox408.Name = "TextBox408"
        Me.TextBox408.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox408.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox408.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox408.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox408.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox408.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox408.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox408.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox408.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox408.Value = "= VerificaSeEZero(Fields.FI_18)"
        '
        'TextBox409
        '
        Me.TextBox409.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox409.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox409.Name = "TextBox409"
        Me.TextBox409.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox409.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox409.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox409.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox409.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox409.Style.Color = System.Drawing.Color.Green
        Me.TextBox409.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox409.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox409.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox409.Value = "= VerificaSeEZero(Fields.MC_18)"
        '
        'TextBox411
        '
        Me.TextBox411.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox411.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox411.Name = "TextBox411"
        Me.TextBox411.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4675080478191376R))
        Me.TextBox411.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox411.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox411.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
    End Sub

End Class
