Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart10()
        Me.TextBox410.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox410.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox410.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox410.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox410.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox410.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox410.Style.Color = System.Drawing.Color.Navy
        Me.TextBox410.Style.Font.Name = "Arial"
        Me.TextBox410.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox410.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox410.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox410.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox410.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox410.Value = "CF"
        '
        'TextBox411
        '
        Me.TextBox411.Name = "TextBox411"
        Me.TextBox411.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox411.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox411.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox411.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox411.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox411.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox411.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox411.Style.Color = System.Drawing.Color.Navy
        Me.TextBox411.Style.Font.Name = "Arial"
        Me.TextBox411.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox411.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox411.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox411.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox411.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox411.Value = "CI"
        '
        'TextBox412
        '
        Me.TextBox412.Name = "TextBox412"
        Me.TextBox412.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox412.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox412.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox412.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox412.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox412.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox412.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox412.Style.Color = System.Drawing.Color.Navy
        Me.TextBox412.Style.Font.Name = "Arial"
        Me.TextBox412.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox412.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox412.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox412.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox412.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox412.Value = "AV"
        '
        'TextBox413
        '
        Me.TextBox413.Name = "TextBox413"
        Me.TextBox413.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox413.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox413.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox413.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox413.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox413.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox413.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox413.Style.Color = System.Drawing.Color.Navy
        Me.TextBox413.Style.Font.Name = "Arial"
        Me.TextBox413.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox413.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox413.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox413.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox413.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox413.Value = "AL"
        '
        'TextBox414
        '
        Me.TextBox414.Name = "TextBox414"
        Me.TextBox414.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox414.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox414.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox414.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox414.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox414.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox414.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox414.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox414.Style.Color = System.Drawing.Color.Navy
        Me.TextBox414.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox414.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox414.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox414.Value = "= Fields.Disc3"
        '
        'TextBox415
        '
        Me.TextBox415.Name = "TextBox415"
        Me.TextBox415.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox415.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox415.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox415.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox415.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox415.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox415.Style.Color = System.Drawing.Color.Navy
        Me.TextBox415.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox415.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox415.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox415.Value = "= Fields.TipoFormacao3"
        '
        'TextBox416
        '
        Me.TextBox416.Name = "TextBox416"
        Me.TextBox416.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox416.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox416.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox416.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox416.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox416.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox416.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox416.Style.Color = System.Drawing.Color.Navy
        Me.TextBox416.Style.Font.Name = "Arial"
        Me.TextBox416.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox416.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox416.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox416.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox416.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox416.Value = "FJ"
        '
        'TextBox417
        '
        Me.TextBox417.Name = "TextBox417"
        Me.TextBox417.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox417.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox417.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox417.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox417.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox417.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox417.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox417.Style.Color = System.Drawing.Color.Navy
        Me.TextBox417.Style.Font.Name = "Arial"
        Me.TextBox417.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox417.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox417.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox417.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox417.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox417.Value = "FI"
        '
        'TextBox418
        '
        Me.TextBox418.Name = "TextBox418"
        Me.TextBox418.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox418.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox418.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox418.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox418.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox418.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox418.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox418.Style.Color = System.Drawing.Color.Navy
        Me.TextBox418.Style.Font.Name = "Arial"
        Me.TextBox418.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox418.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox418.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox418.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox418.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox418.Value = "CF"
        '
        'TextBox419
        '
        Me.TextBox419.Name = "TextBox419"
        Me.TextBox419.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox419.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox419.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox419.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox419.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox419.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox419.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox419.Style.Color = System.Drawing.Color.Navy
        Me.TextBox419.Style.Font.Name = "Arial"
        Me.TextBox419.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox419.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox419.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox419.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox419.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox419.Value = "CI"
        '
        'TextBox420
        '
        Me.TextBox420.Name = "TextBox420"
        Me.TextBox420.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox420.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox420.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox420.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox420.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox420.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox420.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox420.Style.Color = System.Drawing.Color.Navy
        Me.TextBox420.Style.Font.Name = "Arial"
        Me.TextBox420.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox420.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox420.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox420.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox420.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox420.Value = "AV"
        '
        'TextBox421
        '
        Me.TextBox421.Name = "TextBox421"
        Me.TextBox421.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox421.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox421.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox421.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox421.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox421.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox421.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox421.Style.Color = System.Drawing.Color.Navy
        Me.TextBox421.Style.Font.Name = "Arial"
        Me.TextBox421.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox421.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox421.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox421.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox421.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox421.Value = "AL"
        '
        'TextBox422
        '
        Me.TextBox422.Name = "TextBox422"
        Me.TextBox422.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox422.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox422.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox422.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox422.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox422.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox422.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox422.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox422.Style.Color = System.Drawing.Color.Navy
        Me.TextBox422.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox422.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox422.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox422.Value = "= Fields.Disc4"
        '
        'TextBox423
        '
        Me.TextBox423.Name = "TextBox423"
        Me.TextBox423.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox423.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox423.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox423.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox423.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox423.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox423.Style.Color = System.Drawing.Color.Navy
        Me.TextBox423.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox423.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox423.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox423.Value = "= Fields.TipoFormacao4"
        '
        'TextBox424
        '
        Me.TextBox424.Name = "TextBox424"
        Me.TextBox424.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox424.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox424.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox424.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox424.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox424.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox424.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox424.Style.Color = System.Drawing.Color.Navy
        Me.TextBox424.Style.Font.Name = "Arial"
        Me.TextBox424.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox424.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox424.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox424.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox424.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox424.Value = "FJ"
        '
        'TextBox425
        '
        Me.TextBox425.Name = "TextBox425"
        Me.TextBox425.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox425.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox425.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox425.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox425.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox425.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox425.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox425.Style.Color = System.Drawing.Color.Navy
        Me.TextBox425.Style.Font.Name = "Arial"
        Me.TextBox425.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox425.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox425.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox425.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox425.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox425.Value = "FI"
        '
        'TextBox426
        '
        Me.TextBox426.Name = "TextBox426"
        Me.TextBox426.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox426.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox426.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox426.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox426.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox426.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox426.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox426.Style.Color = System.Drawing.Color.Navy
        Me.TextBox426.Style.Font.Name = "Arial"
        Me.TextBox426.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox426.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox426.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox426.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox426.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox426.Value = "CF"
        '
        'TextBox427
        '
        Me.TextBox427.Name = "TextBox427"
        Me.TextBox427.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox427.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox427.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox427.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox427.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox427.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox427.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox427.Style.Color = System.Drawing.Color.Navy
        Me.TextBox427.Style.Font.Name = "Arial"
        Me.TextBox427.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox427.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox427.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox427.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox427.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox427.Value = "CI"
        '
        'TextBox428
        '
        Me.TextBox428.Name = "TextBox428"
        Me.TextBox428.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox428.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox428.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox428.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox428.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox428.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox428.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox428.Style.Color = System.Drawing.Color.Navy
        Me.TextBox428.Style.Font.Name = "Arial"
        Me.TextBox428.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox428.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox428.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox428.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox428.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox428.Value = "AV"
        '
        'TextBox429
        '
        Me.TextBox429.Name = "TextBox429"
        Me.TextBox429.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox429.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox429.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox429.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox429.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox429.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox429.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox429.Style.Color = System.Drawing.Color.Navy
        Me.TextBox429.Style.Font.Name = "Arial"
        Me.TextBox429.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox429.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox429.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox429.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox429.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox429.Value = "AL"
        '
        'TextBox430
        '
        Me.TextBox430.Name = "TextBox430"
        Me.TextBox430.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.400001287460327R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox430.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox430.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox430.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox430.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox430.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox430.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox430.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox430.Style.Color = System.Drawing.Color.Navy
        Me.TextBox430.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox430.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox430.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox430.Value = "= Fields.Disc5"
        '
        'TextBox431
        '
        Me.TextBox431.Name = "TextBox431"
        Me.TextBox431.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000015258789062R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox431.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox431.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox431.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox431.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox431.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox431.Style.Color = System.Drawing.Color.Navy
        Me.TextBox431.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox431.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox431.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox431.Value = "= Fields.TipoFormacao5"
        '
        'TextBox432
        '
        Me.TextBox432.Name = "TextBox432"
        Me.TextBox432.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox432.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox432.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox432.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox432.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox432.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox432.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox432.Style.Color = System.Drawing.Color.Navy
        Me.TextBox432.Style.Font.Name = "Arial"
        Me.TextBox432.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox432.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox432.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox432.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox432.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox432.Value = "FJ"
        '
        'TextBox433
        '
        Me.TextBox433.Name = "TextBox433"
        Me.TextBox433.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox433.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox433.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox433.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox433.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox433.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox433.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox433.Style.Color = System.Drawing.Color.Navy
        Me.TextBox433.Style.Font.Name = "Arial"
        Me.TextBox433.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox433.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox433.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox433.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox433.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox433.Value = "FI"
        '
        'TextBox434
        '
        Me.TextBox434.Name = "TextBox434"
        Me.TextBox434.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox434.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox434.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox434.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox434.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox434.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox434.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox434.Style.Color = System.Drawing.Color.Navy
        Me.TextBox434.Style.Font.Name = "Arial"
        Me.TextBox434.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox434.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox434.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox434.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox434.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox434.Value = "CF"
        '
        'TextBox435
        '
        Me.TextBox435.Name = "TextBox435"
        Me.TextBox435.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox435.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox435.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox435.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox435.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox435.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox435.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox435.Style.Color = System.Drawing.Color.Navy
        Me.TextBox435.Style.Font.Name = "Arial"
        Me.TextBox435.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox435.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox435.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox435.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox435.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox435.Value = "CI"
        '
        'TextBox436
        '
        Me.TextBox436.Name = "TextBox436"
        Me.TextBox436.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox436.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox436.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox436.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox436.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox436.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox436.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox436.Style.Color = System.Drawing.Color.Navy
        Me.TextBox436.Style.Font.Name = "Arial"
        Me.TextBox436.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox436.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox436.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox436.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox436.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox436.Value = "AV"
        '
        'TextBox437
        '
        Me.TextBox437.Name = "TextBox437"
        Me.TextBox437.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox437.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox437.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox437.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox437.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox437.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox437.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox437.Style.Color = System.Drawing.Color.Navy
        Me.TextBox437.Style.Font.Name = "Arial"
        Me.TextBox437.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox437.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox437.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox437.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox437.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox437.Value = "AL"
        '
        'TextBox439
        '
        Me.TextBox439.Name = "TextBox439"
        Me.TextBox439.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox439.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox439.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox439.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox439.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox439.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox439.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox439.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox439.Style.Color = System.Drawing.Color.Navy
        Me.TextBox439.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox439.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox439.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox439.Value = "= Fields.Disc6"
        '
        'TextBox440
        '
        Me.TextBox440.Name = "TextBox440"
        Me.TextBox440.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox440.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox440.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox440.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox440.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox440.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox440.Style.Color = System.Drawing.Color.Navy
        Me.TextBox440.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox440.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox440.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox440.Value = "= Fields.TipoFormacao6"
        '
        'TextBox441
        '
        Me.TextBox441.Name = "TextBox441"
        Me.TextBox441.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox441.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox441.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox441.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox441.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox441.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox441.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox441.Style.Color = System.Drawing.Color.Navy
        Me.TextBox441.Style.Font.Name = "Arial"
        Me.TextBox441.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox441.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox441.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox441.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox441.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox441.Value = "FJ"
        '
        'TextBox442
        '
        Me.TextBox442.Name = "TextBox442"
        Me.TextBox442.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox442.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox442.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox442.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox442.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox442.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox442.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox442.Style.Color = System.Drawing.Color.Navy
        Me.TextBox442.Style.Font.Name = "Arial"
        Me.TextBox442.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox442.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox442.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox442.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox442.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox442.Value = "FI"
    End Sub
End Class
End Namespace
