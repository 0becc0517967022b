Namespace Relatorios.Alunos.EB184
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart12()
        Me.TextBox279.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox279.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox279.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox279.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox279.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox279.Style.Color = System.Drawing.Color.White
        Me.TextBox279.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox279.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox279.Value = " "
        '
        'Panel29
        '
        Me.Panel29.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox280, Me.TextBox281, Me.TextBox282, Me.TextBox283, Me.TextBox284, Me.TextBox285, Me.TextBox286, Me.Panel30})
        Me.Panel29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.38739538192749R), Telerik.Reporting.Drawing.Unit.Cm(1.5377484560012817R))
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.501302719116211R), Telerik.Reporting.Drawing.Unit.Cm(1.7426961660385132R))
        Me.Panel29.StyleName = ""
        '
        'TextBox280
        '
        Me.TextBox280.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010039222979685292R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox280.Name = "TextBox280"
        Me.TextBox280.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox280.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox280.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox280.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox280.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox280.Style.Color = System.Drawing.Color.White
        Me.TextBox280.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox280.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox280.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox280.Value = "1ºP"
        '
        'TextBox281
        '
        Me.TextBox281.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.500300943851471R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox281.Name = "TextBox281"
        Me.TextBox281.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox281.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox281.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox281.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox281.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox281.Style.Color = System.Drawing.Color.White
        Me.TextBox281.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox281.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox281.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox281.Value = "2ºP"
        '
        'TextBox282
        '
        Me.TextBox282.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.000501275062561R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox282.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox282.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox282.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox282.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox282.Style.Color = System.Drawing.Color.White
        Me.TextBox282.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox282.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox282.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox282.Value = "3ºP"
        '
        'TextBox283
        '
        Me.TextBox283.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.500701665878296R), Telerik.Reporting.Drawing.Unit.Cm(1.2003003358840942R))
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox283.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox283.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox283.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox283.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox283.Style.Color = System.Drawing.Color.White
        Me.TextBox283.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox283.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox283.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox283.Value = "CE"
        '
        'TextBox284
        '
        Me.TextBox284.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0009021759033203R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox284.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox284.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox284.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox284.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox284.Style.Color = System.Drawing.Color.White
        Me.TextBox284.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox284.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox284.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox284.Value = "CI"
        '
        'TextBox285
        '
        Me.TextBox285.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5011024475097656R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox285.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox285.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox285.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox285.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox285.Style.Color = System.Drawing.Color.White
        Me.TextBox285.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox285.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox285.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox285.Value = "FT"
        '
        'TextBox286
        '
        Me.TextBox286.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.001302480697632R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5421955585479736R))
        Me.TextBox286.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox286.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox286.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox286.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox286.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox286.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox286.Style.Color = System.Drawing.Color.White
        Me.TextBox286.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox286.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox286.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox286.Value = "FI"
        '
        'Panel30
        '
        Me.Panel30.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox287, Me.TextBox288, Me.TextBox289, Me.TextBox290, Me.TextBox291, Me.TextBox292})
        Me.Panel30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0017037073848769069R), Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R))
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499699115753174R), Telerik.Reporting.Drawing.Unit.Cm(1.19979989528656R))
        Me.Panel30.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Panel30.Style.BorderColor.Default = System.Drawing.Color.White
        Me.Panel30.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel30.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel30.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.4000000059604645R)
        Me.Panel30.StyleName = ""
        '
        'TextBox287
        '
        Me.TextBox287.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4515352249145508R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0491664409637451R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.TextBox287.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox287.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox287.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox287.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox287.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox287.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox287.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox287.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox287.Style.Color = System.Drawing.Color.White
        Me.TextBox287.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox287.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox287.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox287.Value = ",Turma"
        '
        'TextBox288
        '
        Me.TextBox288.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000002026557922R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.TextBox288.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox288.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox288.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox288.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox288.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox288.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox288.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox288.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox288.Style.Color = System.Drawing.Color.White
        Me.TextBox288.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox288.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox288.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox288.Value = "Ano"
        '
        'TextBox289
        '
        Me.TextBox289.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6003003120422363R), Telerik.Reporting.Drawing.Unit.Cm(0.6797975301742554R))
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7490296363830566R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox289.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox289.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox289.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox289.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox289.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox289.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox289.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox289.Style.Color = System.Drawing.Color.White
        Me.TextBox289.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox289.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox289.Value = " "
        '
        'TextBox290
        '
        Me.TextBox290.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.500901937484741R), Telerik.Reporting.Drawing.Unit.Cm(0.6797972321510315R))
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7973931431770325R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox290.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox290.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox290.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox290.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox290.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox290.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox290.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox290.Style.Color = System.Drawing.Color.White
        Me.TextBox290.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox290.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox290.Value = " "
        '
        'TextBox291
        '
        Me.TextBox291.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0015809758333489299R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox291.Name = "TextBox291"
        Me.TextBox291.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4987200498580933R), Telerik.Reporting.Drawing.Unit.Cm(0.5995001196861267R))
        Me.TextBox291.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox291.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox291.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox291.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox291.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox291.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox291.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox291.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox291.Style.Color = System.Drawing.Color.White
        Me.TextBox291.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox291.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox291.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox291.Value = "Ano Escolar "
        '
        'TextBox292
        '
        Me.TextBox292.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.500501036643982R), Telerik.Reporting.Drawing.Unit.Cm(0.09984990209341049R))
        Me.TextBox292.Name = "TextBox292"
        Me.TextBox292.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7977938652038574R), Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R))
        Me.TextBox292.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox292.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox292.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox292.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox292.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox292.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox292.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox292.Style.Color = System.Drawing.Color.White
        Me.TextBox292.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox292.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox292.Value = " "
        '
        'Panel31
        '
        Me.Panel31.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox293, Me.TextBox294, Me.TextBox295, Me.TextBox296, Me.TextBox297, Me.TextBox298, Me.TextBox299, Me.Panel32})
        Me.Panel31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.906352996826172R), Telerik.Reporting.Drawing.Unit.Cm(1.5377484560012817R))
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.501302719116211R), Telerik.Reporting.Drawing.Unit.Cm(1.7426961660385132R))
        Me.Panel31.StyleName = ""
        '
        'TextBox293
        '
        Me.TextBox293.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010039222979685292R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox293.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox293.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox293.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox293.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox293.Style.Color = System.Drawing.Color.White
        Me.TextBox293.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox293.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox293.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox293.Value = "1ºP"
        '
        'TextBox294
        '
        Me.TextBox294.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.500300943851471R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox294.Name = "TextBox294"
        Me.TextBox294.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox294.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox294.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox294.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox294.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox294.Style.Color = System.Drawing.Color.White
        Me.TextBox294.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox294.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox294.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox294.Value = "2ºP"
        '
        'TextBox295
        '
        Me.TextBox295.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.000501275062561R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox295.Name = "TextBox295"
        Me.TextBox295.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox295.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox295.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox295.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox295.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox295.Style.Color = System.Drawing.Color.White
        Me.TextBox295.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox295.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox295.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox295.Value = "3ºP"
        '
        'TextBox296
        '
        Me.TextBox296.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.500701665878296R), Telerik.Reporting.Drawing.Unit.Cm(1.2003003358840942R))
        Me.TextBox296.Name = "TextBox296"
        Me.TextBox296.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox296.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox296.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox296.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox296.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox296.Style.Color = System.Drawing.Color.White
        Me.TextBox296.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox296.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox296.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox296.Value = "CE"
        '
        'TextBox297
        '
        Me.TextBox297.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0009021759033203R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox297.Name = "TextBox297"
        Me.TextBox297.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox297.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox297.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox297.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox297.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox297.Style.Color = System.Drawing.Color.White
        Me.TextBox297.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox297.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox297.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox297.Value = "CI"
        '
        'TextBox298
        '
        Me.TextBox298.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5011024475097656R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox298.Name = "TextBox298"
        Me.TextBox298.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox298.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox298.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox298.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox298.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox298.Style.Color = System.Drawing.Color.White
        Me.TextBox298.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox298.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox298.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox298.Value = "FT"
        '
        'TextBox299
        '
        Me.TextBox299.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.001302480697632R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5421955585479736R))
        Me.TextBox299.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox299.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox299.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox299.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox299.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox299.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox299.Style.Color = System.Drawing.Color.White
        Me.TextBox299.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox299.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox299.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox299.Value = "FI"
        '
        'Panel32
        '
        Me.Panel32.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox300, Me.TextBox301, Me.TextBox302, Me.TextBox303, Me.TextBox304, Me.TextBox305})
        Me.Panel32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0017037073848769069R), Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R))
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499699115753174R), Telerik.Reporting.Drawing.Unit.Cm(1.19979989528656R))
        Me.Panel32.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Panel32.Style.BorderColor.Default = System.Drawing.Color.White
        Me.Panel32.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel32.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel32.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.4000000059604645R)
        Me.Panel32.StyleName = ""
        '
        'TextBox300
        '
        Me.TextBox300.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4515352249145508R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0491664409637451R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.TextBox300.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox300.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox300.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox300.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox300.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox300.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox300.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox300.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox300.Style.Color = System.Drawing.Color.White
        Me.TextBox300.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox300.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox300.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox300.Value = ",Turma"
        '
        'TextBox301
        '
        Me.TextBox301.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000002026557922R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.TextBox301.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox301.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox301.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox301.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox301.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox301.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox301.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox301.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox301.Style.Color = System.Drawing.Color.White
        Me.TextBox301.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox301.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox301.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox301.Value = "Ano"
        '
        'TextBox302
        '
        Me.TextBox302.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6003003120422363R), Telerik.Reporting.Drawing.Unit.Cm(0.6797975301742554R))
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7490296363830566R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox302.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox302.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox302.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox302.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox302.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox302.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox302.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox302.Style.Color = System.Drawing.Color.White
        Me.TextBox302.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox302.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox302.Value = " "
        '
        'TextBox303
        '
        Me.TextBox303.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.500901937484741R), Telerik.Reporting.Drawing.Unit.Cm(0.6797972321510315R))
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7973931431770325R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox303.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox303.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox303.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox303.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox303.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox303.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox303.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox303.Style.Color = System.Drawing.Color.White
        Me.TextBox303.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox303.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox303.Value = " "
        '
        'TextBox304
        '
        Me.TextBox304.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0015809758333489299R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4987200498580933R), Telerik.Reporting.Drawing.Unit.Cm(0.5995001196861267R))
        Me.TextBox304.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox304.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox304.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox304.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox304.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox304.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox304.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox304.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox304.Style.Color = System.Drawing.Color.White
        Me.TextBox304.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox304.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox304.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox304.Value = "Ano Escolar "
        '
        'TextBox305
        '
        Me.TextBox305.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.500501036643982R), Telerik.Reporting.Drawing.Unit.Cm(0.09984990209341049R))
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7977938652038574R), Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R))
        Me.TextBox305.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox305.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox305.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox305.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox305.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox305.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox305.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox305.Style.Color = System.Drawing.Color.White
        Me.TextBox305.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox305.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox305.Value = " "
        '
        'Panel33
        '
        Me.Panel33.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox306, Me.TextBox307, Me.TextBox308, Me.TextBox309, Me.TextBox310, Me.TextBox311, Me.TextBox312, Me.Panel34})
        Me.Panel33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.398853302001953R), Telerik.Reporting.Drawing.Unit.Cm(1.5377484560012817R))
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.501302719116211R), Telerik.Reporting.Drawing.Unit.Cm(1.7426961660385132R))
        Me.Panel33.StyleName = ""
        '
        'TextBox306
        '
        Me.TextBox306.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010039222979685292R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox306.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox306.Style.BorderColor.Default = System.Drawing.Color.White
    End Sub
End Class
End Namespace
