Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart7()
        '
        'TextBox543
        '
        Me.TextBox543.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox543.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox543.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox543.Value = "CF"
        '
        'TextBox544
        '
        Me.TextBox544.Name = "TextBox544"
        Me.TextBox544.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox544.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox544.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox544.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox544.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox544.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox544.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox544.Style.Color = System.Drawing.Color.Navy
        Me.TextBox544.Style.Font.Name = "Arial"
        Me.TextBox544.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox544.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox544.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox544.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox544.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox544.Value = "CI"
        '
        'TextBox545
        '
        Me.TextBox545.Name = "TextBox545"
        Me.TextBox545.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox545.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox545.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox545.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox545.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox545.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox545.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox545.Style.Color = System.Drawing.Color.Navy
        Me.TextBox545.Style.Font.Name = "Arial"
        Me.TextBox545.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox545.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox545.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox545.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox545.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox545.Value = "AV"
        '
        'TextBox546
        '
        Me.TextBox546.Name = "TextBox546"
        Me.TextBox546.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox546.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox546.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox546.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox546.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox546.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox546.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox546.Style.Color = System.Drawing.Color.Navy
        Me.TextBox546.Style.Font.Name = "Arial"
        Me.TextBox546.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox546.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox546.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox546.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox546.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox546.Value = "AL"
        '
        'TextBox547
        '
        Me.TextBox547.Name = "TextBox547"
        Me.TextBox547.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox547.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox547.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox547.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox547.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox547.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox547.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox547.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox547.Style.Color = System.Drawing.Color.Navy
        Me.TextBox547.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox547.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox547.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox547.Value = "= Fields.Disc6"
        '
        'TextBox548
        '
        Me.TextBox548.Name = "TextBox548"
        Me.TextBox548.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox548.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox548.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox548.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox548.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox548.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox548.Style.Color = System.Drawing.Color.Navy
        Me.TextBox548.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox548.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox548.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox548.Value = "= Fields.TipoFormacao6"
        '
        'TextBox549
        '
        Me.TextBox549.Name = "TextBox549"
        Me.TextBox549.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox549.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox549.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox549.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox549.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox549.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox549.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox549.Style.Color = System.Drawing.Color.Navy
        Me.TextBox549.Style.Font.Name = "Arial"
        Me.TextBox549.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox549.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox549.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox549.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox549.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox549.Value = "FJ"
        '
        'TextBox550
        '
        Me.TextBox550.Name = "TextBox550"
        Me.TextBox550.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox550.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox550.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox550.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox550.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox550.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox550.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox550.Style.Color = System.Drawing.Color.Navy
        Me.TextBox550.Style.Font.Name = "Arial"
        Me.TextBox550.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox550.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox550.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox550.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox550.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox550.Value = "FI"
        '
        'TextBox551
        '
        Me.TextBox551.Name = "TextBox551"
        Me.TextBox551.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox551.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox551.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox551.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox551.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox551.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox551.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox551.Style.Color = System.Drawing.Color.Navy
        Me.TextBox551.Style.Font.Name = "Arial"
        Me.TextBox551.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox551.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox551.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox551.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox551.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox551.Value = "CF"
        '
        'TextBox552
        '
        Me.TextBox552.Name = "TextBox552"
        Me.TextBox552.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox552.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox552.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox552.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox552.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox552.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox552.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox552.Style.Color = System.Drawing.Color.Navy
        Me.TextBox552.Style.Font.Name = "Arial"
        Me.TextBox552.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox552.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox552.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox552.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox552.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox552.Value = "CI"
        '
        'TextBox553
        '
        Me.TextBox553.Name = "TextBox553"
        Me.TextBox553.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox553.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox553.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox553.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox553.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox553.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox553.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox553.Style.Color = System.Drawing.Color.Navy
        Me.TextBox553.Style.Font.Name = "Arial"
        Me.TextBox553.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox553.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox553.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox553.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox553.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox553.Value = "AV"
        '
        'TextBox554
        '
        Me.TextBox554.Name = "TextBox554"
        Me.TextBox554.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox554.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox554.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox554.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox554.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox554.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox554.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox554.Style.Color = System.Drawing.Color.Navy
        Me.TextBox554.Style.Font.Name = "Arial"
        Me.TextBox554.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox554.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox554.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox554.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox554.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox554.Value = "AL"
        '
        'TextBox555
        '
        Me.TextBox555.Name = "TextBox555"
        Me.TextBox555.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999993801116943R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox555.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox555.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox555.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox555.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox555.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox555.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox555.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox555.Style.Color = System.Drawing.Color.Navy
        Me.TextBox555.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox555.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox555.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox555.Value = "= Fields.Disc7"
        '
        'TextBox556
        '
        Me.TextBox556.Name = "TextBox556"
        Me.TextBox556.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox556.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox556.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox556.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox556.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox556.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox556.Style.Color = System.Drawing.Color.Navy
        Me.TextBox556.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox556.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox556.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox556.Value = "= Fields.TipoFormacao7"
        '
        'TextBox557
        '
        Me.TextBox557.Angle = 270.0R
        Me.TextBox557.Name = "TextBox557"
        Me.TextBox557.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox557.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox557.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox557.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox557.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox557.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox557.Style.Color = System.Drawing.Color.Navy
        Me.TextBox557.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox557.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox557.Value = "= Fields.TxtProva"
        '
        'TextBox558
        '
        Me.TextBox558.Name = "TextBox558"
        Me.TextBox558.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox558.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox558.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox558.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox558.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox558.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox558.Style.Color = System.Drawing.Color.Navy
        Me.TextBox558.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox558.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox558.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox558.Value = "Averbamentos"
        '
        'TextBox559
        '
        Me.TextBox559.Name = "TextBox559"
        Me.TextBox559.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8587501049041748R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox559.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox559.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox559.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox559.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox559.Style.Color = System.Drawing.Color.Navy
        Me.TextBox559.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox559.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox559.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox559.Value = "Nº" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Proc."
        '
        'TextBox59
        '
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox59.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox59.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.Color = System.Drawing.Color.Navy
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.Value = "Nº Matric."
        '
        'TextBox60
        '
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.522086143493652R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox60.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox60.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox60.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox60.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox60.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.Color = System.Drawing.Color.Navy
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "Nome"
        '
        'TextBox61
        '
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox61.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox61.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox61.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.Color = System.Drawing.Color.Navy
        Me.TextBox61.Style.Font.Name = "Arial"
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox61.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox61.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.Value = "FJ"
        '
        'TextBox62
        '
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox62.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox62.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox62.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.Color = System.Drawing.Color.Navy
        Me.TextBox62.Style.Font.Name = "Arial"
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox62.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox62.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.Value = "FI"
        '
        'TextBox63
        '
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox63.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox63.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox63.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox63.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.Color = System.Drawing.Color.Navy
        Me.TextBox63.Style.Font.Name = "Arial"
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox63.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox63.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.Value = "CF"
        '
        'TextBox64
        '
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox64.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox64.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox64.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox64.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox64.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox64.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.Color = System.Drawing.Color.Navy
        Me.TextBox64.Style.Font.Name = "Arial"
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox64.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox64.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.Value = "CI"
        '
        'TextBox65
        '
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox65.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox65.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox65.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox65.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox65.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox65.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.Color = System.Drawing.Color.Navy
        Me.TextBox65.Style.Font.Name = "Arial"
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox65.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox65.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox65.Value = "AV"
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox66.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox66.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox66.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.Color = System.Drawing.Color.Navy
        Me.TextBox66.Style.Font.Name = "Arial"
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox66.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox66.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "AL"
        '
        'TextBox67
        '
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox67.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox67.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox67.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox67.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.Color = System.Drawing.Color.Navy
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.Value = "= Fields.Disc1"
        '
        'TextBox68
        '
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox68.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox68.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox68.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox68.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox68.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.Color = System.Drawing.Color.Navy
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.Value = "= Fields.TipoFormacao1"
        '
        'TextBox69
        '
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox69.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox69.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox69.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.Color = System.Drawing.Color.Navy
        Me.TextBox69.Style.Font.Name = "Arial"
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox69.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox69.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.Value = "FJ"
        '
        'TextBox70
        '
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox70.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox70.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox70.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox70.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.Color = System.Drawing.Color.Navy
        Me.TextBox70.Style.Font.Name = "Arial"
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox70.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox70.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.Value = "FI"
        '
        'TextBox71
        '
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox71.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox71.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox71.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox71.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.Color = System.Drawing.Color.Navy
        Me.TextBox71.Style.Font.Name = "Arial"
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox71.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox71.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.Value = "CF"
        '
        'TextBox72
        '
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox72.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox72.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox72.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox72.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox72.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox72.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox72.Style.Color = System.Drawing.Color.Navy
        Me.TextBox72.Style.Font.Name = "Arial"
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox72.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox72.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox72.Value = "CI"
        '
        'TextBox73
        '
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox73.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox73.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox73.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox73.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.Color = System.Drawing.Color.Navy
        Me.TextBox73.Style.Font.Name = "Arial"
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox73.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox73.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.Value = "AV"
        '
        'TextBox74
        '
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox74.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox74.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox74.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox74.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox74.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox74.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox74.Style.Color = System.Drawing.Color.Navy
        Me.TextBox74.Style.Font.Name = "Arial"
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox74.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox74.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox74.Value = "AL"
        '
        'TextBox75
        '
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000015258789062R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox75.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox75.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox75.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox75.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox75.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox75.Style.BorderColor.Top = System.Drawing.Color.White
    End Sub

End Class
End Namespace
