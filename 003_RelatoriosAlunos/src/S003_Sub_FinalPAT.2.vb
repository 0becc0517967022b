Namespace Relatorios.Alunos
Partial Public Class S003_Sub_FinalPAT
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart2()
        '
        'TextBox406
        '
        Me.TextBox406.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox406.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox406.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox406.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox406.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox406.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox406.Style.Color = System.Drawing.Color.Navy
        Me.TextBox406.Style.Font.Bold = False
        Me.TextBox406.Style.Font.Name = "Arial"
        Me.TextBox406.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox406.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox406.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox406.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox406.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox406.Value = "FI"
        '
        'TextBox407
        '
        Me.TextBox407.Name = "TextBox407"
        Me.TextBox407.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox407.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox407.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox407.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox407.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox407.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox407.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox407.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox407.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox407.Style.Color = System.Drawing.Color.Navy
        Me.TextBox407.Style.Font.Bold = True
        Me.TextBox407.Style.Font.Name = "Arial"
        Me.TextBox407.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox407.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox407.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox407.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox407.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox407.Value = "CF"
        '
        'TextBox408
        '
        Me.TextBox408.Name = "TextBox408"
        Me.TextBox408.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox408.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox408.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox408.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox408.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox408.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox408.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox408.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox408.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox408.Style.Color = System.Drawing.Color.Navy
        Me.TextBox408.Style.Font.Bold = True
        Me.TextBox408.Style.Font.Name = "Arial"
        Me.TextBox408.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox408.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox408.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox408.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox408.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox408.Value = "CIF"
        '
        'TextBox409
        '
        Me.TextBox409.Name = "TextBox409"
        Me.TextBox409.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.45000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox409.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox409.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox409.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox409.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox409.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox409.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox409.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox409.Style.Color = System.Drawing.Color.Navy
        Me.TextBox409.Style.Font.Bold = True
        Me.TextBox409.Style.Font.Name = "Arial"
        Me.TextBox409.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox409.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox409.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox409.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox409.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox409.Value = "AV"
        '
        'TextBox411
        '
        Me.TextBox411.Name = "TextBox411"
        Me.TextBox411.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox411.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox411.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox411.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox411.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox411.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox411.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox411.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox411.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox411.Style.Color = System.Drawing.Color.Navy
        Me.TextBox411.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox411.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox411.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox411.Value = "= Fields.Disc3"
        '
        'TextBox412
        '
        Me.TextBox412.Name = "TextBox412"
        Me.TextBox412.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox412.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox412.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox412.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox412.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox412.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox412.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox412.Style.Color = System.Drawing.Color.Navy
        Me.TextBox412.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox412.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox412.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox412.Value = "= Fields.TipoFormacao3"
        '
        'TextBox413
        '
        Me.TextBox413.Name = "TextBox413"
        Me.TextBox413.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox413.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox413.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox413.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox413.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox413.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox413.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox413.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox413.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox413.Style.Color = System.Drawing.Color.Navy
        Me.TextBox413.Style.Font.Bold = False
        Me.TextBox413.Style.Font.Name = "Arial"
        Me.TextBox413.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox413.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox413.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox413.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox413.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox413.Value = "FJ"
        '
        'TextBox414
        '
        Me.TextBox414.Name = "TextBox414"
        Me.TextBox414.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox414.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox414.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox414.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox414.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox414.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox414.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox414.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox414.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox414.Style.Color = System.Drawing.Color.Navy
        Me.TextBox414.Style.Font.Bold = False
        Me.TextBox414.Style.Font.Name = "Arial"
        Me.TextBox414.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox414.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox414.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox414.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox414.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox414.Value = "FI"
        '
        'TextBox415
        '
        Me.TextBox415.Name = "TextBox415"
        Me.TextBox415.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox415.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox415.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox415.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox415.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox415.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox415.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox415.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox415.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox415.Style.Color = System.Drawing.Color.Navy
        Me.TextBox415.Style.Font.Bold = True
        Me.TextBox415.Style.Font.Name = "Arial"
        Me.TextBox415.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox415.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox415.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox415.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox415.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox415.Value = "CF"
        '
        'TextBox416
        '
        Me.TextBox416.Name = "TextBox416"
        Me.TextBox416.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox416.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox416.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox416.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox416.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox416.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox416.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox416.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox416.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox416.Style.Color = System.Drawing.Color.Navy
        Me.TextBox416.Style.Font.Bold = True
        Me.TextBox416.Style.Font.Name = "Arial"
        Me.TextBox416.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox416.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox416.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox416.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox416.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox416.Value = "CIF"
        '
        'TextBox417
        '
        Me.TextBox417.Name = "TextBox417"
        Me.TextBox417.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox417.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox417.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox417.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox417.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox417.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox417.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox417.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox417.Style.Color = System.Drawing.Color.Navy
        Me.TextBox417.Style.Font.Bold = True
        Me.TextBox417.Style.Font.Name = "Arial"
        Me.TextBox417.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox417.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox417.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox417.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox417.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox417.Value = "AV"
        '
        'TextBox419
        '
        Me.TextBox419.Name = "TextBox419"
        Me.TextBox419.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox419.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox419.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox419.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox419.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox419.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox419.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox419.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox419.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox419.Style.Color = System.Drawing.Color.Navy
        Me.TextBox419.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox419.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox419.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox419.Value = "= Fields.Disc4"
        '
        'TextBox420
        '
        Me.TextBox420.Name = "TextBox420"
        Me.TextBox420.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox420.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox420.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox420.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox420.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox420.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox420.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox420.Style.Color = System.Drawing.Color.Navy
        Me.TextBox420.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox420.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox420.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox420.Value = "= Fields.TipoFormacao4"
        '
        'TextBox421
        '
        Me.TextBox421.Name = "TextBox421"
        Me.TextBox421.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox421.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox421.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox421.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox421.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox421.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox421.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox421.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox421.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox421.Style.Color = System.Drawing.Color.Navy
        Me.TextBox421.Style.Font.Bold = False
        Me.TextBox421.Style.Font.Name = "Arial"
        Me.TextBox421.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox421.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox421.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox421.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox421.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox421.Value = "FJ"
        '
        'TextBox422
        '
        Me.TextBox422.Name = "TextBox422"
        Me.TextBox422.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox422.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox422.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox422.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox422.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox422.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox422.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox422.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox422.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox422.Style.Color = System.Drawing.Color.Navy
        Me.TextBox422.Style.Font.Bold = False
        Me.TextBox422.Style.Font.Name = "Arial"
        Me.TextBox422.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox422.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox422.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox422.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox422.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox422.Value = "FI"
        '
        'TextBox423
        '
        Me.TextBox423.Name = "TextBox423"
        Me.TextBox423.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox423.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox423.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox423.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox423.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox423.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox423.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox423.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox423.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox423.Style.Color = System.Drawing.Color.Navy
        Me.TextBox423.Style.Font.Bold = True
        Me.TextBox423.Style.Font.Name = "Arial"
        Me.TextBox423.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox423.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox423.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox423.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox423.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox423.Value = "CF"
        '
        'TextBox424
        '
        Me.TextBox424.Name = "TextBox424"
        Me.TextBox424.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox424.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox424.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox424.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox424.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox424.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox424.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox424.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox424.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox424.Style.Color = System.Drawing.Color.Navy
        Me.TextBox424.Style.Font.Bold = True
        Me.TextBox424.Style.Font.Name = "Arial"
        Me.TextBox424.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox424.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox424.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox424.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox424.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox424.Value = "CIF"
        '
        'TextBox425
        '
        Me.TextBox425.Name = "TextBox425"
        Me.TextBox425.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox425.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox425.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox425.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox425.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox425.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox425.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox425.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox425.Style.Color = System.Drawing.Color.Navy
        Me.TextBox425.Style.Font.Bold = True
        Me.TextBox425.Style.Font.Name = "Arial"
        Me.TextBox425.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox425.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox425.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox425.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox425.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox425.Value = "AV"
        '
        'TextBox427
        '
        Me.TextBox427.Name = "TextBox427"
        Me.TextBox427.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox427.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox427.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox427.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox427.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox427.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox427.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox427.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox427.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox427.Style.Color = System.Drawing.Color.Navy
        Me.TextBox427.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox427.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox427.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox427.Value = "= Fields.Disc5"
        '
        'TextBox428
        '
        Me.TextBox428.Name = "TextBox428"
        Me.TextBox428.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox428.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox428.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox428.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox428.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox428.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox428.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox428.Style.Color = System.Drawing.Color.Navy
        Me.TextBox428.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox428.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox428.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox428.Value = "= Fields.TipoFormacao5"
        '
        'TextBox429
        '
        Me.TextBox429.Name = "TextBox429"
        Me.TextBox429.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox429.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox429.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox429.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox429.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox429.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox429.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox429.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox429.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox429.Style.Color = System.Drawing.Color.Navy
        Me.TextBox429.Style.Font.Bold = False
        Me.TextBox429.Style.Font.Name = "Arial"
        Me.TextBox429.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox429.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox429.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox429.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox429.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox429.Value = "FJ"
        '
        'TextBox430
        '
        Me.TextBox430.Name = "TextBox430"
        Me.TextBox430.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox430.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox430.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox430.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox430.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox430.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox430.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox430.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox430.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox430.Style.Color = System.Drawing.Color.Navy
        Me.TextBox430.Style.Font.Bold = False
        Me.TextBox430.Style.Font.Name = "Arial"
        Me.TextBox430.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox430.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox430.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox430.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox430.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox430.Value = "FI"
        '
        'TextBox431
        '
        Me.TextBox431.Name = "TextBox431"
        Me.TextBox431.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox431.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox431.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox431.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox431.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox431.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox431.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox431.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox431.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox431.Style.Color = System.Drawing.Color.Navy
        Me.TextBox431.Style.Font.Bold = True
        Me.TextBox431.Style.Font.Name = "Arial"
        Me.TextBox431.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox431.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox431.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox431.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox431.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox431.Value = "CF"
        '
        'TextBox432
        '
        Me.TextBox432.Name = "TextBox432"
        Me.TextBox432.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox432.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox432.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox432.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox432.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox432.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox432.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox432.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox432.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox432.Style.Color = System.Drawing.Color.Navy
        Me.TextBox432.Style.Font.Bold = True
        Me.TextBox432.Style.Font.Name = "Arial"
        Me.TextBox432.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox432.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox432.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox432.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox432.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox432.Value = "CIF"
        '
        'TextBox433
        '
        Me.TextBox433.Name = "TextBox433"
        Me.TextBox433.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox433.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox433.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox433.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox433.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox433.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox433.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox433.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox433.Style.Color = System.Drawing.Color.Navy
        Me.TextBox433.Style.Font.Bold = True
        Me.TextBox433.Style.Font.Name = "Arial"
        Me.TextBox433.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox433.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox433.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox433.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox433.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox433.Value = "AV"
        '
        'TextBox435
        '
        Me.TextBox435.Name = "TextBox435"
        Me.TextBox435.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox435.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox435.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox435.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox435.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox435.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox435.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox435.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox435.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox435.Style.Color = System.Drawing.Color.Navy
        Me.TextBox435.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox435.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox435.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox435.Value = "= Fields.Disc6"
        '
        'TextBox436
        '
        Me.TextBox436.Name = "TextBox436"
        Me.TextBox436.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox436.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox436.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox436.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox436.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox436.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox436.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox436.Style.Color = System.Drawing.Color.Navy
        Me.TextBox436.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox436.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox436.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox436.Value = "= Fields.TipoFormacao6"
        '
        'TextBox437
        '
        Me.TextBox437.Name = "TextBox437"
        Me.TextBox437.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox437.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox437.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox437.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox437.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox437.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox437.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox437.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox437.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox437.Style.Color = System.Drawing.Color.Navy
        Me.TextBox437.Style.Font.Bold = False
        Me.TextBox437.Style.Font.Name = "Arial"
        Me.TextBox437.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox437.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox437.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox437.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox437.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox437.Value = "FJ"
    End Sub
End Class
End Namespace
