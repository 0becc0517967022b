Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart11()
        '
        'TextBox442
        '
        Me.TextBox442.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox442.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox442.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox442.Value = "FI"
        '
        'TextBox443
        '
        Me.TextBox443.Name = "TextBox443"
        Me.TextBox443.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox443.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox443.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox443.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox443.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox443.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox443.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox443.Style.Color = System.Drawing.Color.Navy
        Me.TextBox443.Style.Font.Name = "Arial"
        Me.TextBox443.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox443.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox443.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox443.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox443.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox443.Value = "CF"
        '
        'TextBox444
        '
        Me.TextBox444.Name = "TextBox444"
        Me.TextBox444.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox444.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox444.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox444.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox444.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox444.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox444.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox444.Style.Color = System.Drawing.Color.Navy
        Me.TextBox444.Style.Font.Name = "Arial"
        Me.TextBox444.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox444.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox444.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox444.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox444.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox444.Value = "CI"
        '
        'TextBox445
        '
        Me.TextBox445.Name = "TextBox445"
        Me.TextBox445.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox445.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox445.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox445.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox445.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox445.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox445.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox445.Style.Color = System.Drawing.Color.Navy
        Me.TextBox445.Style.Font.Name = "Arial"
        Me.TextBox445.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox445.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox445.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox445.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox445.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox445.Value = "AV"
        '
        'TextBox446
        '
        Me.TextBox446.Name = "TextBox446"
        Me.TextBox446.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox446.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox446.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox446.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox446.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox446.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox446.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox446.Style.Color = System.Drawing.Color.Navy
        Me.TextBox446.Style.Font.Name = "Arial"
        Me.TextBox446.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox446.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox446.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox446.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox446.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox446.Value = "AL"
        '
        'TextBox447
        '
        Me.TextBox447.Name = "TextBox447"
        Me.TextBox447.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999993801116943R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox447.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox447.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox447.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox447.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox447.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox447.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox447.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox447.Style.Color = System.Drawing.Color.Navy
        Me.TextBox447.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox447.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox447.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox447.Value = "= Fields.Disc7"
        '
        'TextBox448
        '
        Me.TextBox448.Name = "TextBox448"
        Me.TextBox448.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox448.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox448.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox448.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox448.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox448.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox448.Style.Color = System.Drawing.Color.Navy
        Me.TextBox448.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox448.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox448.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox448.Value = "= Fields.TipoFormacao7"
        '
        'TextBox449
        '
        Me.TextBox449.Angle = 270.0R
        Me.TextBox449.Name = "TextBox449"
        Me.TextBox449.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox449.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox449.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox449.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox449.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox449.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox449.Style.Color = System.Drawing.Color.Navy
        Me.TextBox449.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox449.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox449.Value = "= Fields.TxtProva"
        '
        'TextBox450
        '
        Me.TextBox450.Name = "TextBox450"
        Me.TextBox450.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox450.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox450.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox450.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox450.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox450.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox450.Style.Color = System.Drawing.Color.Navy
        Me.TextBox450.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox450.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox450.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox450.Value = "Averbamentos"
        '
        'TextBox451
        '
        Me.TextBox451.Name = "TextBox451"
        Me.TextBox451.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.85875010490417481R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox451.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox451.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox451.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox451.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox451.Style.Color = System.Drawing.Color.Navy
        Me.TextBox451.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox451.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox451.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox451.Value = "Nº" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Proc."
        '
        'TextBox282
        '
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox282.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox282.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox282.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox282.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox282.Style.Color = System.Drawing.Color.Navy
        Me.TextBox282.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox282.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox282.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox282.Value = "Nº Matric."
        '
        'TextBox283
        '
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5220861434936523R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox283.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox283.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox283.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox283.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox283.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox283.Style.Color = System.Drawing.Color.Navy
        Me.TextBox283.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox283.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox283.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox283.Value = "Nome"
        '
        'TextBox284
        '
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox284.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox284.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox284.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox284.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox284.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox284.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox284.Style.Color = System.Drawing.Color.Navy
        Me.TextBox284.Style.Font.Name = "Arial"
        Me.TextBox284.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox284.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox284.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox284.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox284.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox284.Value = "FJ"
        '
        'TextBox285
        '
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox285.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox285.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox285.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox285.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox285.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox285.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox285.Style.Color = System.Drawing.Color.Navy
        Me.TextBox285.Style.Font.Name = "Arial"
        Me.TextBox285.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox285.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox285.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox285.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox285.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox285.Value = "FI"
        '
        'TextBox286
        '
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox286.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox286.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox286.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox286.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox286.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox286.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox286.Style.Color = System.Drawing.Color.Navy
        Me.TextBox286.Style.Font.Name = "Arial"
        Me.TextBox286.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox286.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox286.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox286.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox286.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox286.Value = "CF"
        '
        'TextBox287
        '
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox287.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox287.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox287.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox287.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox287.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox287.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox287.Style.Color = System.Drawing.Color.Navy
        Me.TextBox287.Style.Font.Name = "Arial"
        Me.TextBox287.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox287.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox287.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox287.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox287.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox287.Value = "CI"
        '
        'TextBox288
        '
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox288.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox288.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox288.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox288.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox288.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox288.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox288.Style.Color = System.Drawing.Color.Navy
        Me.TextBox288.Style.Font.Name = "Arial"
        Me.TextBox288.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox288.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox288.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox288.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox288.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox288.Value = "AV"
        '
        'TextBox289
        '
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox289.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox289.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox289.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox289.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox289.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox289.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox289.Style.Color = System.Drawing.Color.Navy
        Me.TextBox289.Style.Font.Name = "Arial"
        Me.TextBox289.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox289.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox289.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox289.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox289.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox289.Value = "AL"
        '
        'TextBox290
        '
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox290.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox290.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox290.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox290.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox290.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox290.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox290.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox290.Style.Color = System.Drawing.Color.Navy
        Me.TextBox290.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox290.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox290.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox290.Value = "= Fields.Disc1"
        '
        'TextBox291
        '
        Me.TextBox291.Name = "TextBox291"
        Me.TextBox291.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox291.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox291.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox291.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox291.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox291.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox291.Style.Color = System.Drawing.Color.Navy
        Me.TextBox291.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox291.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox291.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox291.Value = "= Fields.TipoFormacao1"
        '
        'TextBox292
        '
        Me.TextBox292.Name = "TextBox292"
        Me.TextBox292.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox292.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox292.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox292.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox292.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox292.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox292.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox292.Style.Color = System.Drawing.Color.Navy
        Me.TextBox292.Style.Font.Name = "Arial"
        Me.TextBox292.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox292.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox292.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox292.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox292.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox292.Value = "FJ"
        '
        'TextBox293
        '
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox293.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox293.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox293.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox293.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox293.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox293.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox293.Style.Color = System.Drawing.Color.Navy
        Me.TextBox293.Style.Font.Name = "Arial"
        Me.TextBox293.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox293.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox293.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox293.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox293.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox293.Value = "FI"
        '
        'TextBox294
        '
        Me.TextBox294.Name = "TextBox294"
        Me.TextBox294.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox294.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox294.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox294.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox294.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox294.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox294.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox294.Style.Color = System.Drawing.Color.Navy
        Me.TextBox294.Style.Font.Name = "Arial"
        Me.TextBox294.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox294.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox294.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox294.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox294.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox294.Value = "CF"
        '
        'TextBox295
        '
        Me.TextBox295.Name = "TextBox295"
        Me.TextBox295.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox295.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox295.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox295.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox295.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox295.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox295.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox295.Style.Color = System.Drawing.Color.Navy
        Me.TextBox295.Style.Font.Name = "Arial"
        Me.TextBox295.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox295.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox295.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox295.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox295.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox295.Value = "CI"
        '
        'TextBox296
        '
        Me.TextBox296.Name = "TextBox296"
        Me.TextBox296.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox296.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox296.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox296.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox296.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox296.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox296.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox296.Style.Color = System.Drawing.Color.Navy
        Me.TextBox296.Style.Font.Name = "Arial"
        Me.TextBox296.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox296.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox296.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox296.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox296.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox296.Value = "AV"
        '
        'TextBox297
        '
        Me.TextBox297.Name = "TextBox297"
        Me.TextBox297.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox297.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox297.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox297.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox297.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox297.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox297.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox297.Style.Color = System.Drawing.Color.Navy
        Me.TextBox297.Style.Font.Name = "Arial"
        Me.TextBox297.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox297.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox297.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox297.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox297.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox297.Value = "AL"
        '
        'TextBox298
        '
        Me.TextBox298.Name = "TextBox298"
        Me.TextBox298.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000015258789062R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox298.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox298.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox298.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox298.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox298.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox298.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox298.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox298.Style.Color = System.Drawing.Color.Navy
        Me.TextBox298.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox298.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox298.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox298.Value = "= Fields.Disc2"
        '
        'TextBox299
        '
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000015258789062R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox299.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox299.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox299.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox299.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox299.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox299.Style.Color = System.Drawing.Color.Navy
        Me.TextBox299.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox299.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox299.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox299.Value = "= Fields.TipoFormacao2"
        '
        'TextBox300
        '
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox300.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox300.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox300.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox300.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox300.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox300.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox300.Style.Color = System.Drawing.Color.Navy
        Me.TextBox300.Style.Font.Name = "Arial"
        Me.TextBox300.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox300.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox300.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox300.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox300.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox300.Value = "FJ"
        '
        'TextBox301
        '
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox301.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox301.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox301.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox301.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox301.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox301.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox301.Style.Color = System.Drawing.Color.Navy
        Me.TextBox301.Style.Font.Name = "Arial"
        Me.TextBox301.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox301.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox301.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox301.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox301.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox301.Value = "FI"
        '
        'TextBox302
        '
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox302.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox302.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox302.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox302.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox302.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox302.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox302.Style.Color = System.Drawing.Color.Navy
        Me.TextBox302.Style.Font.Name = "Arial"
        Me.TextBox302.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox302.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox302.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox302.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox302.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox302.Value = "CF"
        '
        'TextBox303
        '
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox303.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox303.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox303.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox303.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox303.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox303.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox303.Style.Color = System.Drawing.Color.Navy
        Me.TextBox303.Style.Font.Name = "Arial"
        Me.TextBox303.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox303.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox303.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox303.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox303.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox303.Value = "CI"
        '
        'TextBox304
        '
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox304.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox304.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox304.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox304.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox304.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox304.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox304.Style.Color = System.Drawing.Color.Navy
        Me.TextBox304.Style.Font.Name = "Arial"
        Me.TextBox304.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox304.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox304.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox304.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox304.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox304.Value = "AV"
        '
        'TextBox305
        '
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox305.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox305.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox305.Style.BorderColor.Left = System.Drawing.Color.White
    End Sub
End Class
End Namespace
