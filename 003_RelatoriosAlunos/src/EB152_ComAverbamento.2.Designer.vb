Namespace Relatorios.Alunos
Partial Public Class EB152_ComAverbamento
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart2()
        '
        'txtDisc32
        '
        Me.txtDisc32.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(28.650402069091797R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc32.Name = "txtDisc32"
        Me.txtDisc32.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc32.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc32.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtDisc33.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(29.400999069213867R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc33.Name = "txtDisc33"
        Me.txtDisc33.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7495995163917542R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc33.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc33.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc33.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtDisc35.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(30.905000686645508R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc35.Name = "txtDisc35"
        Me.txtDisc35.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7452005743980408R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc35.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc35.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc35.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtDisc34.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(30.150800704956055R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc34.Name = "txtDisc34"
        Me.txtDisc34.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7495995163917542R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc34.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc34.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtDisc38.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(33.15080261230469R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc38.Name = "txtDisc38"
        Me.txtDisc38.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7495995163917542R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc38.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc38.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc38.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtDisc39.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(33.90060806274414R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc39.Name = "txtDisc39"
        Me.txtDisc39.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc39.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc39.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc39.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtDisc37.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(32.4010009765625R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc37.Name = "txtDisc37"
        Me.txtDisc37.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7495995163917542R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc37.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc37.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc37.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtDisc36.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(31.65040397644043R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc36.Name = "txtDisc36"
        Me.txtDisc36.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc36.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc36.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtDisc40.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(34.65080642700195R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc40.Name = "txtDisc40"
        Me.txtDisc40.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7993897199630737R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc40.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc40.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtDisc31.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(27.900602340698242R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc31.Name = "txtDisc31"
        Me.txtDisc31.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7495995163917542R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc31.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc31.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc31.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtDisc27.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(24.900598526000977R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc27.Name = "txtDisc27"
        Me.txtDisc27.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7496059536933899R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc27.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc27.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtDisc28.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(25.65080451965332R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc28.Name = "txtDisc28"
        Me.txtDisc28.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7495995163917542R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc28.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc28.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc28.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtDisc30.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(27.15080451965332R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc30.Name = "txtDisc30"
        Me.txtDisc30.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7495995163917542R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc30.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc30.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtDisc29.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(26.400598526000977R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc29.Name = "txtDisc29"
        Me.txtDisc29.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7495995163917542R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc29.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc29.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtDisc25.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(23.400598526000977R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc25.Name = "txtDisc25"
        Me.txtDisc25.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7496059536933899R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc25.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc25.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtDisc26.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(24.150794982910156R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc26.Name = "txtDisc26"
        Me.txtDisc26.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7496059536933899R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc26.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc26.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtDisc24.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(22.650800704956055R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc24.Name = "txtDisc24"
        Me.txtDisc24.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7496059536933899R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc24.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc24.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtDisc23.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(21.900598526000977R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc23.Name = "txtDisc23"
        Me.txtDisc23.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7496059536933899R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc23.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc23.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtDisc22.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(21.150798797607422R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc22.Name = "txtDisc22"
        Me.txtDisc22.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7496059536933899R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc22.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc22.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc22.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc22.Value = ""
        '
        'txtDisc42
        '
        Me.txtDisc42.CanGrow = False
        Me.txtDisc42.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(36.20060348510742R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc42.Name = "txtDisc42"
        Me.txtDisc42.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7496080994606018R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc42.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc42.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc42.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc42.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc42.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDisc42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc42.Value = ""
        '
        'txtDisc41
        '
        Me.txtDisc41.CanGrow = False
        Me.txtDisc41.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(35.450401306152344R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc41.Name = "txtDisc41"
        Me.txtDisc41.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.txtDisc41.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisc41.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDisc41.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtMod22.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(21.15040397644043R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R), Telerik.Reporting.Drawing.Unit))
        Me.txtMod22.Name = "txtMod22"
        Me.txtMod22.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.txtMod22.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod22.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod22.Style.Color = System.Drawing.Color.Green
        Me.txtMod22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod22.Value = ""
        '
        'txtMod23
        '
        Me.txtMod23.CanGrow = False
        Me.txtMod23.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(21.9010009765625R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R), Telerik.Reporting.Drawing.Unit))
        Me.txtMod23.Name = "txtMod23"
        Me.txtMod23.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7496059536933899R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.txtMod23.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod23.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtMod24.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(22.650800704956055R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R), Telerik.Reporting.Drawing.Unit))
        Me.txtMod24.Name = "txtMod24"
        Me.txtMod24.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7496053576469421R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit))
        Me.txtMod24.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod24.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtMod26.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(24.150794982910156R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R), Telerik.Reporting.Drawing.Unit))
        Me.txtMod26.Name = "txtMod26"
        Me.txtMod26.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7496059536933899R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.txtMod26.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod26.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtMod25.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(23.400598526000977R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R), Telerik.Reporting.Drawing.Unit))
        Me.txtMod25.Name = "txtMod25"
        Me.txtMod25.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7496053576469421R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit))
        Me.txtMod25.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod25.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtMod29.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(26.400598526000977R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R), Telerik.Reporting.Drawing.Unit))
        Me.txtMod29.Name = "txtMod29"
        Me.txtMod29.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.749599039554596R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit))
        Me.txtMod29.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod29.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtMod30.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(27.15040397644043R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R), Telerik.Reporting.Drawing.Unit))
        Me.txtMod30.Name = "txtMod30"
        Me.txtMod30.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7499995231628418R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit))
        Me.txtMod30.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod30.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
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
        Me.txtMod28.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(25.65080451965332R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R), Telerik.Reporting.Drawing.Unit))
        Me.txtMod28.Name = "txtMod28"
        Me.txtMod28.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.749599039554596R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit))
        Me.txtMod28.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod28.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod28.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod28.Style.Color = System.Drawing.Color.Green
        Me.txtMod28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod28.Value = ""
        '
        'txtMod27
        '
        Me.txtMod27.CanGrow = False
        Me.txtMod27.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(24.900598526000977R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R), Telerik.Reporting.Drawing.Unit))
        Me.txtMod27.Name = "txtMod27"
        Me.txtMod27.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7496054768562317R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit))
        Me.txtMod27.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod27.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod27.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod27.Style.Color = System.Drawing.Color.Green
        Me.txtMod27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod27.Value = ""
        '
        'txtMod31
        '
        Me.txtMod31.CanGrow = False
        Me.txtMod31.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(27.901002883911133R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R), Telerik.Reporting.Drawing.Unit))
        Me.txtMod31.Name = "txtMod31"
        Me.txtMod31.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.7495995163917542R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.txtMod31.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod31.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod31.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod31.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod31.Style.Color = System.Drawing.Color.Green
        Me.txtMod31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod31.Value = ""
        '
        'txtMod36
        '
        Me.txtMod36.CanGrow = False
        Me.txtMod36.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(31.65080451965332R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R), Telerik.Reporting.Drawing.Unit))
        Me.txtMod36.Name = "txtMod36"
    End Sub
End Class
End Namespace
