Namespace Relatorios.Alunos
Partial Public Class EB152
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart2()
        '
        'txtDisc32
        '
        Me.txtDisc32.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc32.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc32.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc32.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc32.Value = ""
        '
        'txtDisc33
        '
        Me.txtDisc33.CanGrow = False
        Me.txtDisc33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(29.851055145263672R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc33.Name = "txtDisc33"
        Me.txtDisc33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74894922971725464R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtDisc33.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc33.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc33.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc33.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc33.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc33.Value = ""
        '
        'txtDisc35
        '
        Me.txtDisc35.CanGrow = False
        Me.txtDisc35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.354600906372070R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc35.Name = "txtDisc35"
        Me.txtDisc35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74520272016525269R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc35.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc35.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc35.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc35.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc35.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc35.Value = ""
        '
        'txtDisc34
        '
        Me.txtDisc34.CanGrow = False
        Me.txtDisc34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.606050491333008R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc34.Name = "txtDisc34"
        Me.txtDisc34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74415194988250732R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc34.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc34.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc34.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc34.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc34.Value = ""
        '
        'txtDisc38
        '
        Me.txtDisc38.CanGrow = False
        Me.txtDisc38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(33.604801177978516R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc38.Name = "txtDisc38"
        Me.txtDisc38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74520272016525269R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc38.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc38.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc38.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc38.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc38.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc38.Value = ""
        '
        'txtDisc39
        '
        Me.txtDisc39.CanGrow = False
        Me.txtDisc39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.354598999023438R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc39.Name = "txtDisc39"
        Me.txtDisc39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74520272016525269R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc39.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc39.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc39.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc39.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc39.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc39.Value = ""
        '
        'txtDisc37
        '
        Me.txtDisc37.CanGrow = False
        Me.txtDisc37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.854602813720703R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc37.Name = "txtDisc37"
        Me.txtDisc37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74520272016525269R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtDisc37.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc37.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc37.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc37.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc37.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc37.Value = ""
        '
        'txtDisc36
        '
        Me.txtDisc36.CanGrow = False
        Me.txtDisc36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.104801177978516R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc36.Name = "txtDisc36"
        Me.txtDisc36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74520272016525269R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc36.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc36.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc36.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc36.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc36.Value = ""
        '
        'txtDisc40
        '
        Me.txtDisc40.CanGrow = False
        Me.txtDisc40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.100006103515625R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc40.Name = "txtDisc40"
        Me.txtDisc40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79979455471038818R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtDisc40.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc40.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc40.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc40.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc40.Value = ""
        '
        'txtDisc31
        '
        Me.txtDisc31.CanGrow = False
        Me.txtDisc31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.351057052612305R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc31.Name = "txtDisc31"
        Me.txtDisc31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74894922971725464R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc31.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc31.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc31.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc31.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc31.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc31.Value = ""
        '
        'txtDisc27
        '
        Me.txtDisc27.CanGrow = False
        Me.txtDisc27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.349802017211914R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc27.Name = "txtDisc27"
        Me.txtDisc27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtDisc27.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc27.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc27.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc27.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc27.Value = ""
        '
        'txtDisc28
        '
        Me.txtDisc28.CanGrow = False
        Me.txtDisc28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.101255416870117R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc28.Name = "txtDisc28"
        Me.txtDisc28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74894922971725464R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtDisc28.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc28.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc28.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc28.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc28.Value = ""
        '
        'txtDisc30
        '
        Me.txtDisc30.CanGrow = False
        Me.txtDisc30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.60125732421875R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc30.Name = "txtDisc30"
        Me.txtDisc30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74894922971725464R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc30.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc30.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc30.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc30.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc30.Value = ""
        '
        'txtDisc29
        '
        Me.txtDisc29.CanGrow = False
        Me.txtDisc29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.851051330566406R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc29.Name = "txtDisc29"
        Me.txtDisc29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74894922971725464R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc29.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc29.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc29.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc29.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc29.Value = ""
        '
        'txtDisc25
        '
        Me.txtDisc25.CanGrow = False
        Me.txtDisc25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.849802017211914R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc25.Name = "txtDisc25"
        Me.txtDisc25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74979972839355469R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc25.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc25.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc25.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc25.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc25.Value = ""
        '
        'txtDisc26
        '
        Me.txtDisc26.CanGrow = False
        Me.txtDisc26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.599998474121094R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc26.Name = "txtDisc26"
        Me.txtDisc26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7495990395545959R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtDisc26.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc26.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc26.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc26.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc26.Value = ""
        '
        'txtDisc24
        '
        Me.txtDisc24.CanGrow = False
        Me.txtDisc24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.100004196166992R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc24.Name = "txtDisc24"
        Me.txtDisc24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74979972839355469R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc24.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc24.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc24.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc24.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc24.Value = ""
        '
        'txtDisc23
        '
        Me.txtDisc23.CanGrow = False
        Me.txtDisc23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.349802017211914R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc23.Name = "txtDisc23"
        Me.txtDisc23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74979972839355469R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtDisc23.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc23.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc23.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc23.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc23.Value = ""
        '
        'txtDisc22
        '
        Me.txtDisc22.CanGrow = False
        Me.txtDisc22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.60000228881836R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc22.Name = "txtDisc22"
        Me.txtDisc22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74979972839355469R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtDisc22.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc22.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc22.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc22.Value = ""
        '
        'txtDisc42
        '
        Me.txtDisc42.CanGrow = False
        Me.txtDisc42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.649803161621094R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc42.Name = "txtDisc42"
        Me.txtDisc42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75000429153442383R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc42.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc42.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc42.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc42.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc42.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc42.Value = ""
        '
        'txtDisc43
        '
        Me.txtDisc43.CanGrow = False
        Me.txtDisc43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(37.400402069091797R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc43.Name = "txtDisc43"
        Me.txtDisc43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74959951639175415R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc43.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc43.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc43.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc43.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc43.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc43.Value = ""
        '
        'txtDisc45
        '
        Me.txtDisc45.CanGrow = False
        Me.txtDisc45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(38.900001525878906R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc45.Name = "txtDisc45"
        Me.txtDisc45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc45.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc45.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc45.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc45.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc45.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc45.Value = ""
        '
        'txtDisc44
        '
        Me.txtDisc44.CanGrow = False
        Me.txtDisc44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(38.150199890136719R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc44.Name = "txtDisc44"
        Me.txtDisc44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74959951639175415R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc44.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc44.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc44.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc44.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc44.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc44.Value = ""
        '
        'txtDisc41
        '
        Me.txtDisc41.CanGrow = False
        Me.txtDisc41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.89999771118164R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.txtDisc41.Name = "txtDisc41"
        Me.txtDisc41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74960809946060181R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc41.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc41.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc41.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDisc41.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc41.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc41.Value = ""
        '
        'txtMod22
        '
        Me.txtMod22.CanGrow = False
        Me.txtMod22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.60000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.50010025501251221R))
        Me.txtMod22.Name = "txtMod22"
        Me.txtMod22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74960094690322876R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtMod22.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod22.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod22.Style.Color = System.Drawing.Color.Green
        Me.txtMod22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod22.Value = ""
        '
        'txtMod23
        '
        Me.txtMod23.CanGrow = False
        Me.txtMod23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.350204467773438R), Telerik.Reporting.Drawing.Unit.Cm(0.50010025501251221R))
        Me.txtMod23.Name = "txtMod23"
        Me.txtMod23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74960064888000488R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtMod23.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod23.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod23.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod23.Style.Color = System.Drawing.Color.Green
        Me.txtMod23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod23.Value = ""
        '
        'txtMod24
        '
        Me.txtMod24.CanGrow = False
        Me.txtMod24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.100004196166992R), Telerik.Reporting.Drawing.Unit.Cm(0.50010025501251221R))
        Me.txtMod24.Name = "txtMod24"
        Me.txtMod24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74979913234710693R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtMod24.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod24.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod24.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod24.Style.Color = System.Drawing.Color.Green
        Me.txtMod24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod24.Value = ""
        '
        'txtMod26
        '
        Me.txtMod26.CanGrow = False
        Me.txtMod26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.599998474121094R), Telerik.Reporting.Drawing.Unit.Cm(0.50010025501251221R))
        Me.txtMod26.Name = "txtMod26"
        Me.txtMod26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7495990395545959R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtMod26.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod26.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod26.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod26.Style.Color = System.Drawing.Color.Green
        Me.txtMod26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod26.Value = ""
        '
        'txtMod25
        '
        Me.txtMod25.CanGrow = False
        Me.txtMod25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.849802017211914R), Telerik.Reporting.Drawing.Unit.Cm(0.50010025501251221R))
        Me.txtMod25.Name = "txtMod25"
        Me.txtMod25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74979913234710693R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtMod25.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod25.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod25.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod25.Style.Color = System.Drawing.Color.Green
        Me.txtMod25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod25.Value = ""
        '
        'txtMod29
        '
        Me.txtMod29.CanGrow = False
        Me.txtMod29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.851051330566406R), Telerik.Reporting.Drawing.Unit.Cm(0.50010025501251221R))
        Me.txtMod29.Name = "txtMod29"
        Me.txtMod29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74894875288009644R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtMod29.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod29.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod29.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod29.Style.Color = System.Drawing.Color.Green
        Me.txtMod29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod29.Value = ""
        '
        'txtMod30
        '
        Me.txtMod30.CanGrow = False
        Me.txtMod30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.600004196166992R), Telerik.Reporting.Drawing.Unit.Cm(0.50010025501251221R))
        Me.txtMod30.Name = "txtMod30"
        Me.txtMod30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtMod30.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod30.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod30.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod30.Style.Color = System.Drawing.Color.Green
        Me.txtMod30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod30.Value = ""
        '
        'txtMod28
        '
        Me.txtMod28.CanGrow = False
        Me.txtMod28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.101255416870117R), Telerik.Reporting.Drawing.Unit.Cm(0.50010025501251221R))
        Me.txtMod28.Name = "txtMod28"
        Me.txtMod28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74894875288009644R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtMod28.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod28.Style.BorderColor.Default = System.Drawing.Color.LightGray
    End Sub

End Class
End Namespace
