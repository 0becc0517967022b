Namespace Relatorios.Alunos.EB184
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart6()
        Me.TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.7977936863899231,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645,Double)))
        Me.TextBox107.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox107.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox107.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox107.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox107.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox107.Style.Color = System.Drawing.Color.White
        Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox107.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox107.Value = " "
        '
        'TextBox108
        '
        Me.TextBox108.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.0015809758333489299,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.00010012308484874666,Double)))
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.4987200498580933,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5995001196861267,Double)))
        Me.TextBox108.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox108.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox108.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox108.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox108.Style.Color = System.Drawing.Color.White
        Me.TextBox108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox108.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox108.Value = "Ano Escolar "
        '
        'TextBox109
        '
        Me.TextBox109.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.5005016326904297,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.09985017031431198,Double)))
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.7977938652038574,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645,Double)))
        Me.TextBox109.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox109.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox109.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox109.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox109.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox109.Style.Color = System.Drawing.Color.White
        Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox109.Value = " "
        '
        'Panel13
        '
        Me.Panel13.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox113, Me.TextBox114, Me.TextBox115, Me.TextBox116, Me.TextBox117, Me.TextBox118, Me.TextBox119, Me.Panel14})
        Me.Panel13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(7.39027738571167,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.5292531251907349,Double)))
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.501302719116211,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.7426961660385132,Double)))
        Me.Panel13.StyleName = ""
        '
        'TextBox113
        '
        Me.TextBox113.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.00010039222979685292,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.200100064277649,Double)))
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.542395830154419,Double)))
        Me.TextBox113.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox113.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox113.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox113.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox113.Style.Color = System.Drawing.Color.White
        Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox113.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox113.Value = "1ºP"
        '
        'TextBox114
        '
        Me.TextBox114.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.500300943851471,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.200100064277649,Double)))
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.542395830154419,Double)))
        Me.TextBox114.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox114.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox114.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox114.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox114.Style.Color = System.Drawing.Color.White
        Me.TextBox114.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox114.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox114.Value = "2ºP"
        '
        'TextBox115
        '
        Me.TextBox115.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.000501275062561,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.200100064277649,Double)))
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.542395830154419,Double)))
        Me.TextBox115.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox115.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox115.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox115.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox115.Style.Color = System.Drawing.Color.White
        Me.TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox115.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox115.Value = "3ºP"
        '
        'TextBox116
        '
        Me.TextBox116.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.500701665878296,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.2003003358840942,Double)))
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.542395830154419,Double)))
        Me.TextBox116.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox116.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox116.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox116.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox116.Style.Color = System.Drawing.Color.White
        Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox116.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox116.Value = "CE"
        '
        'TextBox117
        '
        Me.TextBox117.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.0009021759033203,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.200100064277649,Double)))
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.542395830154419,Double)))
        Me.TextBox117.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox117.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox117.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox117.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox117.Style.Color = System.Drawing.Color.White
        Me.TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox117.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox117.Value = "CI"
        '
        'TextBox118
        '
        Me.TextBox118.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.5011024475097656,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.200100064277649,Double)))
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.542395830154419,Double)))
        Me.TextBox118.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox118.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox118.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox118.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox118.Style.Color = System.Drawing.Color.White
        Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox118.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox118.Value = "FT"
        '
        'TextBox119
        '
        Me.TextBox119.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.001302480697632,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.200100064277649,Double)))
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5421955585479736,Double)))
        Me.TextBox119.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox119.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox119.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox119.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox119.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox119.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox119.Style.Color = System.Drawing.Color.White
        Me.TextBox119.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox119.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox119.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox119.Value = "FI"
        '
        'Panel14
        '
        Me.Panel14.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox120, Me.TextBox121, Me.TextBox122, Me.TextBox123, Me.TextBox124, Me.TextBox125})
        Me.Panel14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.0017037073848769069,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.00030036925454623997,Double)))
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.499699115753174,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.19979989528656,Double)))
        Me.Panel14.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Panel14.Style.BorderColor.Default = System.Drawing.Color.White
        Me.Panel14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel14.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.4000000059604645R)
        Me.Panel14.StyleName = ""
        '
        'TextBox120
        '
        Me.TextBox120.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.4515352249145508,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5998002290725708,Double)))
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.0491664409637451,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5998998284339905,Double)))
        Me.TextBox120.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox120.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox120.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox120.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox120.Style.Color = System.Drawing.Color.White
        Me.TextBox120.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox120.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox120.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox120.Value = ",Turma"
        '
        'TextBox121
        '
        Me.TextBox121.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.00010012308484874666,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5998002290725708,Double)))
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.6000002026557922,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5998998284339905,Double)))
        Me.TextBox121.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox121.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox121.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox121.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox121.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox121.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox121.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox121.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox121.Style.Color = System.Drawing.Color.White
        Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox121.Value = "Ano"
        '
        'TextBox122
        '
        Me.TextBox122.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.6003003120422363,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.6797975301742554,Double)))
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.7490296363830566,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.40000036358833313,Double)))
        Me.TextBox122.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox122.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox122.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox122.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox122.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox122.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox122.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox122.Style.Color = System.Drawing.Color.White
        Me.TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox122.Value = " "
        '
        'TextBox123
        '
        Me.TextBox123.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.500901937484741,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.6797972321510315,Double)))
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.7973931431770325,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.40000036358833313,Double)))
        Me.TextBox123.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox123.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox123.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox123.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox123.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox123.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox123.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox123.Style.Color = System.Drawing.Color.White
        Me.TextBox123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox123.Value = " "
        '
        'TextBox124
        '
        Me.TextBox124.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.0015809758333489299,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.00010012308484874666,Double)))
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.4987200498580933,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5995001196861267,Double)))
        Me.TextBox124.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox124.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox124.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox124.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox124.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox124.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox124.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox124.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox124.Style.Color = System.Drawing.Color.White
        Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox124.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox124.Value = "Ano Escolar "
        '
        'TextBox125
        '
        Me.TextBox125.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.500501036643982,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.09984990209341049,Double)))
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.7977938652038574,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.39999982714653015,Double)))
        Me.TextBox125.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox125.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox125.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox125.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox125.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox125.Style.Color = System.Drawing.Color.White
        Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox125.Value = " "
        '
        'Panel15
        '
        Me.Panel15.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox126, Me.TextBox127, Me.TextBox128, Me.TextBox129, Me.TextBox130, Me.TextBox131, Me.TextBox132, Me.Panel16})
        Me.Panel15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(10.909235954284668,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.5292531251907349,Double)))
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.501302719116211,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.7426961660385132,Double)))
        Me.Panel15.StyleName = ""
        '
        'TextBox126
        '
        Me.TextBox126.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.00010039222979685292,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.200100064277649,Double)))
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.542395830154419,Double)))
        Me.TextBox126.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox126.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox126.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox126.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox126.Style.Color = System.Drawing.Color.White
        Me.TextBox126.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox126.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox126.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox126.Value = "1ºP"
        '
        'TextBox127
        '
        Me.TextBox127.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.500300943851471,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.200100064277649,Double)))
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.542395830154419,Double)))
        Me.TextBox127.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox127.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox127.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox127.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox127.Style.Color = System.Drawing.Color.White
        Me.TextBox127.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox127.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox127.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox127.Value = "2ºP"
        '
        'TextBox128
        '
        Me.TextBox128.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.000501275062561,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.200100064277649,Double)))
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.542395830154419,Double)))
        Me.TextBox128.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox128.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox128.Style.Color = System.Drawing.Color.White
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.Value = "3ºP"
        '
        'TextBox129
        '
        Me.TextBox129.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.500701665878296,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.2003003358840942,Double)))
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.542395830154419,Double)))
        Me.TextBox129.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox129.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox129.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox129.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox129.Style.Color = System.Drawing.Color.White
        Me.TextBox129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox129.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox129.Value = "CE"
        '
        'TextBox130
        '
        Me.TextBox130.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.0009021759033203,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.200100064277649,Double)))
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.542395830154419,Double)))
        Me.TextBox130.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox130.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox130.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox130.Style.Color = System.Drawing.Color.White
        Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox130.Value = "CI"
        '
        'TextBox131
        '
        Me.TextBox131.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.5011024475097656,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.200100064277649,Double)))
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.542395830154419,Double)))
        Me.TextBox131.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox131.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox131.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox131.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox131.Style.Color = System.Drawing.Color.White
        Me.TextBox131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox131.Value = "FT"
        '
        'TextBox132
        '
        Me.TextBox132.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.001302480697632,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.200100064277649,Double)))
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5421955585479736,Double)))
        Me.TextBox132.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox132.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox132.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox132.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox132.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox132.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox132.Style.Color = System.Drawing.Color.White
        Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox132.Value = "FI"
        '
        'Panel16
        '
        Me.Panel16.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox133, Me.TextBox134, Me.TextBox135, Me.TextBox136, Me.TextBox137, Me.TextBox138})
        Me.Panel16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.0017037073848769069,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.00030036925454623997,Double)))
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.499699115753174,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.19979989528656,Double)))
        Me.Panel16.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Panel16.Style.BorderColor.Default = System.Drawing.Color.White
        Me.Panel16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel16.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.4000000059604645R)
        Me.Panel16.StyleName = ""
        '
        'TextBox133
        '
        Me.TextBox133.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.4515352249145508,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5998002290725708,Double)))
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.0491664409637451,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5998998284339905,Double)))
        Me.TextBox133.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox133.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox133.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox133.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox133.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox133.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox133.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox133.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox133.Style.Color = System.Drawing.Color.White
        Me.TextBox133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox133.Value = ",Turma"
        '
        'TextBox134
        '
        Me.TextBox134.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.00010012308484874666,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5998002290725708,Double)))
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.6000002026557922,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5998998284339905,Double)))
        Me.TextBox134.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox134.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox134.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox134.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox134.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox134.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox134.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox134.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox134.Style.Color = System.Drawing.Color.White
        Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox134.Value = "Ano"
        '
        'TextBox135
        '
        Me.TextBox135.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.6003003120422363,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.6797975301742554,Double)))
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.7490296363830566,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.40000036358833313,Double)))
        Me.TextBox135.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox135.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox135.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox135.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox135.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox135.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox135.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox135.Style.Color = System.Drawing.Color.White
        Me.TextBox135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox135.Value = " "
        '
        'TextBox136
        '
        Me.TextBox136.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.500901937484741,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.6797972321510315,Double)))
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.7973931431770325,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.40000036358833313,Double)))
        Me.TextBox136.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox136.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox136.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox136.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox136.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox136.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox136.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox136.Style.Color = System.Drawing.Color.White
        Me.TextBox136.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox136.Value = " "
        '
        'TextBox137
        '
        Me.TextBox137.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.0015809758333489299,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.00010012308484874666,Double)))
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.4987200498580933,Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5995001196861267,Double)))
        Me.TextBox137.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox137.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox137.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox137.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox137.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox137.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox137.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
    End Sub
End Class
End Namespace
