Namespace Relatorios.Alunos.SEC015
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart3()
        '
        'TextBox345
        '
        Me.TextBox345.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox345.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox345.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox345.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox345.Value = "CF"
        '
        'TextBox346
        '
        Me.TextBox346.Name = "TextBox346"
        Me.TextBox346.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox346.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox346.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox346.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox346.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox346.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox346.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox346.Style.Color = System.Drawing.Color.Navy
        Me.TextBox346.Style.Font.Name = "Arial"
        Me.TextBox346.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox346.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox346.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox346.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox346.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox346.Value = "CI"
        '
        'TextBox347
        '
        Me.TextBox347.Name = "TextBox347"
        Me.TextBox347.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox347.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox347.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox347.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox347.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox347.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox347.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox347.Style.Color = System.Drawing.Color.Navy
        Me.TextBox347.Style.Font.Name = "Arial"
        Me.TextBox347.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox347.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox347.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox347.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox347.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox347.Value = "AV"
        '
        'TextBox348
        '
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox348.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox348.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox348.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox348.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox348.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox348.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox348.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox348.Style.Color = System.Drawing.Color.Navy
        Me.TextBox348.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox348.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox348.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox348.Value = "= Fields.Disc24"
        '
        'TextBox349
        '
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox349.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox349.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox349.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox349.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox349.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox349.Style.Color = System.Drawing.Color.Navy
        Me.TextBox349.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox349.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox349.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox349.Value = "= Fields.TipoFormacao24"
        '
        'TextBox350
        '
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox350.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox350.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox350.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox350.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox350.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox350.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox350.Style.Color = System.Drawing.Color.Navy
        Me.TextBox350.Style.Font.Name = "Arial"
        Me.TextBox350.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox350.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox350.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox350.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox350.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox350.Value = "FJ"
        '
        'TextBox351
        '
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox351.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox351.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox351.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox351.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox351.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox351.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox351.Style.Color = System.Drawing.Color.Navy
        Me.TextBox351.Style.Font.Name = "Arial"
        Me.TextBox351.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox351.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox351.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox351.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox351.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox351.Value = "FI"
        '
        'TextBox352
        '
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox352.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox352.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox352.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox352.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox352.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox352.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox352.Style.Color = System.Drawing.Color.Navy
        Me.TextBox352.Style.Font.Name = "Arial"
        Me.TextBox352.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox352.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox352.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox352.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox352.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox352.Value = "CF"
        '
        'TextBox353
        '
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox353.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox353.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox353.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox353.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox353.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox353.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox353.Style.Color = System.Drawing.Color.Navy
        Me.TextBox353.Style.Font.Name = "Arial"
        Me.TextBox353.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox353.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox353.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox353.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox353.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox353.Value = "CI"
        '
        'TextBox354
        '
        Me.TextBox354.Name = "TextBox354"
        Me.TextBox354.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox354.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox354.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox354.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox354.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox354.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox354.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox354.Style.Color = System.Drawing.Color.Navy
        Me.TextBox354.Style.Font.Name = "Arial"
        Me.TextBox354.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox354.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox354.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox354.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox354.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox354.Value = "AV"
        '
        'TextBox355
        '
        Me.TextBox355.Name = "TextBox355"
        Me.TextBox355.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox355.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox355.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox355.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox355.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox355.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox355.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox355.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox355.Style.Color = System.Drawing.Color.Navy
        Me.TextBox355.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox355.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox355.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox355.Value = "= Fields.Disc25"
        '
        'TextBox356
        '
        Me.TextBox356.Name = "TextBox356"
        Me.TextBox356.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox356.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox356.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox356.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox356.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox356.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox356.Style.Color = System.Drawing.Color.Navy
        Me.TextBox356.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox356.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox356.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox356.Value = "= Fields.TipoFormacao25"
        '
        'TextBox357
        '
        Me.TextBox357.Name = "TextBox357"
        Me.TextBox357.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox357.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox357.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox357.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox357.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox357.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox357.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox357.Style.Color = System.Drawing.Color.Navy
        Me.TextBox357.Style.Font.Name = "Arial"
        Me.TextBox357.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox357.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox357.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox357.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox357.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox357.Value = "FJ"
        '
        'TextBox358
        '
        Me.TextBox358.Name = "TextBox358"
        Me.TextBox358.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox358.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox358.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox358.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox358.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox358.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox358.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox358.Style.Color = System.Drawing.Color.Navy
        Me.TextBox358.Style.Font.Name = "Arial"
        Me.TextBox358.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox358.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox358.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox358.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox358.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox358.Value = "FI"
        '
        'TextBox359
        '
        Me.TextBox359.Name = "TextBox359"
        Me.TextBox359.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox359.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox359.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox359.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox359.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox359.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox359.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox359.Style.Color = System.Drawing.Color.Navy
        Me.TextBox359.Style.Font.Name = "Arial"
        Me.TextBox359.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox359.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox359.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox359.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox359.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox359.Value = "CF"
        '
        'TextBox360
        '
        Me.TextBox360.Name = "TextBox360"
        Me.TextBox360.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox360.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox360.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox360.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox360.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox360.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox360.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox360.Style.Color = System.Drawing.Color.Navy
        Me.TextBox360.Style.Font.Name = "Arial"
        Me.TextBox360.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox360.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox360.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox360.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox360.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox360.Value = "CI"
        '
        'TextBox361
        '
        Me.TextBox361.Name = "TextBox361"
        Me.TextBox361.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox361.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox361.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox361.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox361.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox361.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox361.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox361.Style.Color = System.Drawing.Color.Navy
        Me.TextBox361.Style.Font.Name = "Arial"
        Me.TextBox361.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox361.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox361.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox361.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox361.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox361.Value = "AV"
        '
        'TextBox362
        '
        Me.TextBox362.Name = "TextBox362"
        Me.TextBox362.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox362.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox362.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox362.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox362.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox362.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox362.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox362.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox362.Style.Color = System.Drawing.Color.Navy
        Me.TextBox362.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox362.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox362.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox362.Value = "= Fields.Disc26"
        '
        'TextBox363
        '
        Me.TextBox363.Name = "TextBox363"
        Me.TextBox363.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox363.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox363.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox363.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox363.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox363.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox363.Style.Color = System.Drawing.Color.Navy
        Me.TextBox363.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox363.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox363.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox363.Value = "= Fields.TipoFormacao26"
        '
        'TextBox364
        '
        Me.TextBox364.Name = "TextBox364"
        Me.TextBox364.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox364.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox364.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox364.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox364.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox364.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox364.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox364.Style.Color = System.Drawing.Color.Navy
        Me.TextBox364.Style.Font.Name = "Arial"
        Me.TextBox364.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox364.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox364.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox364.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox364.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox364.Value = "FJ"
        '
        'TextBox365
        '
        Me.TextBox365.Name = "TextBox365"
        Me.TextBox365.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox365.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox365.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox365.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox365.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox365.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox365.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox365.Style.Color = System.Drawing.Color.Navy
        Me.TextBox365.Style.Font.Name = "Arial"
        Me.TextBox365.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox365.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox365.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox365.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox365.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox365.Value = "FI"
        '
        'TextBox366
        '
        Me.TextBox366.Name = "TextBox366"
        Me.TextBox366.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox366.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox366.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox366.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox366.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox366.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox366.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox366.Style.Color = System.Drawing.Color.Navy
        Me.TextBox366.Style.Font.Name = "Arial"
        Me.TextBox366.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox366.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox366.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox366.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox366.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox366.Value = "CF"
        '
        'TextBox367
        '
        Me.TextBox367.Name = "TextBox367"
        Me.TextBox367.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox367.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox367.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox367.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox367.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox367.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox367.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox367.Style.Color = System.Drawing.Color.Navy
        Me.TextBox367.Style.Font.Name = "Arial"
        Me.TextBox367.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox367.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox367.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox367.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox367.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox367.Value = "CI"
        '
        'TextBox368
        '
        Me.TextBox368.Name = "TextBox368"
        Me.TextBox368.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox368.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox368.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox368.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox368.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox368.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox368.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox368.Style.Color = System.Drawing.Color.Navy
        Me.TextBox368.Style.Font.Name = "Arial"
        Me.TextBox368.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox368.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox368.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox368.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox368.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox368.Value = "AV"
        '
        'TextBox369
        '
        Me.TextBox369.Name = "TextBox369"
        Me.TextBox369.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox369.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox369.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox369.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox369.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox369.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox369.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox369.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox369.Style.Color = System.Drawing.Color.Navy
        Me.TextBox369.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox369.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox369.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox369.Value = "= Fields.Disc27"
        '
        'TextBox370
        '
        Me.TextBox370.Name = "TextBox370"
        Me.TextBox370.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox370.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox370.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox370.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox370.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox370.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox370.Style.Color = System.Drawing.Color.Navy
        Me.TextBox370.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox370.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox370.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox370.Value = "= Fields.TipoFormacao27"
        '
        'TextBox371
        '
        Me.TextBox371.Angle = 270.0R
        Me.TextBox371.Name = "TextBox371"
        Me.TextBox371.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox371.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox371.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox371.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox371.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox371.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox371.Style.Color = System.Drawing.Color.Navy
        Me.TextBox371.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox371.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox371.Value = "= Fields.TxtProva"
        '
        'TextBox372
        '
        Me.TextBox372.Name = "TextBox372"
        Me.TextBox372.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox372.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox372.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox372.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox372.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox372.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox372.Style.Color = System.Drawing.Color.Navy
        Me.TextBox372.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox372.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox372.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox372.Value = "Averbamentos"
        '
        'TextBox373
        '
        Me.TextBox373.Name = "TextBox373"
        Me.TextBox373.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.85875010490417481R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox373.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox373.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox373.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox373.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox373.Style.Color = System.Drawing.Color.Navy
        Me.TextBox373.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox373.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox373.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox373.Value = "Nº" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Proc."
        '
        'TextBox138
        '
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox138.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox138.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox138.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox138.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox138.Style.Color = System.Drawing.Color.Navy
        Me.TextBox138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox138.Value = "Nº Matric."
        '
        'TextBox139
        '
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3050007820129395R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox139.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox139.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox139.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox139.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox139.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox139.Style.Color = System.Drawing.Color.Navy
        Me.TextBox139.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox139.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox139.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox139.Value = "Nome"
        '
        'TextBox140
        '
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox140.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox140.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox140.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox140.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox140.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox140.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox140.Style.Color = System.Drawing.Color.Navy
        Me.TextBox140.Style.Font.Name = "Arial"
        Me.TextBox140.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox140.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox140.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox140.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox140.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox140.Value = "FJ"
        '
        'TextBox146
        '
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox146.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox146.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox146.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox146.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox146.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox146.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox146.Style.Color = System.Drawing.Color.Navy
        Me.TextBox146.Style.Font.Name = "Arial"
        Me.TextBox146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox146.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox146.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox146.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox146.Value = "FI"
        '
        'TextBox147
        '
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox147.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox147.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox147.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox147.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox147.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox147.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox147.Style.Color = System.Drawing.Color.Navy
        Me.TextBox147.Style.Font.Name = "Arial"
        Me.TextBox147.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox147.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    End Sub
End Class
End Namespace
