Namespace Relatorios.Alunos
Partial Public Class Subreport_EB030
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart3()
        '
        'txtDisc30
        '
        Me.txtDisc30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc30.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc30.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc30.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc30.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc30.Style.Color = System.Drawing.Color.Black
        Me.txtDisc30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc30.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc30.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc30.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtDisc30.Value = "=Space(15)"
        '
        'txtDisc31
        '
        Me.txtDisc31.CanGrow = False
        Me.txtDisc31.Name = "txtDisc31"
        Me.txtDisc31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957913160324097R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc31.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc31.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc31.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc31.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc31.Style.Color = System.Drawing.Color.Black
        Me.txtDisc31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc31.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc31.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtDisc31.Value = "=Space(15)"
        '
        'txtDisc32
        '
        Me.txtDisc32.CanGrow = False
        Me.txtDisc32.Name = "txtDisc32"
        Me.txtDisc32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957913160324097R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc32.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc32.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc32.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc32.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc32.Style.Color = System.Drawing.Color.Black
        Me.txtDisc32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc32.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc32.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtDisc32.Value = "=Space(15)"
        '
        'txtDisc33
        '
        Me.txtDisc33.CanGrow = False
        Me.txtDisc33.Name = "txtDisc33"
        Me.txtDisc33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957913160324097R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc33.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc33.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc33.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc33.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc33.Style.Color = System.Drawing.Color.Black
        Me.txtDisc33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc33.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc33.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtDisc33.Value = "=Space(15)"
        '
        'txtDisc34
        '
        Me.txtDisc34.CanGrow = False
        Me.txtDisc34.Name = "txtDisc34"
        Me.txtDisc34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957913160324097R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc34.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc34.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc34.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc34.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc34.Style.Color = System.Drawing.Color.Black
        Me.txtDisc34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc34.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc34.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtDisc34.Value = "=Space(15)"
        '
        'TextBox138
        '
        Me.TextBox138.Angle = 0R
        Me.TextBox138.CanGrow = False
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5013245940208435R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox138.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox138.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox138.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox138.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox138.Style.Color = System.Drawing.Color.Black
        Me.TextBox138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox138.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.TextBox138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox138.Value = "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "."
        '
        'txtRepetentes18a34
        '
        Me.txtRepetentes18a34.Angle = 0R
        Me.txtRepetentes18a34.CanGrow = False
        Me.txtRepetentes18a34.Name = "txtRepetentes18a34"
        Me.txtRepetentes18a34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.572763979434967R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtRepetentes18a34.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtRepetentes18a34.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtRepetentes18a34.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtRepetentes18a34.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRepetentes18a34.Style.Color = System.Drawing.Color.Black
        Me.txtRepetentes18a34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtRepetentes18a34.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtRepetentes18a34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtRepetentes18a34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtRepetentes18a34.Value = "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "P" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E"
        '
        'TextBox135
        '
        Me.TextBox135.CanGrow = False
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.105068564414978R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox135.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox135.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox135.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox135.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox135.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox135.Style.Color = System.Drawing.Color.Black
        Me.TextBox135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox135.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox135.Value = "Nº PROC."
        '
        'TextBox229
        '
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7214990854263306R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox229.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox229.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox229.Style.Font.Bold = True
        Me.TextBox229.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox229.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox229.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox229.Value = "Alunos - {Count(Fields.Nome)}             "
        '
        'TextBox230
        '
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.864498615264893R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox230.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox230.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox230.Style.Color = System.Drawing.Color.Gray
        Me.TextBox230.Style.Font.Bold = False
        Me.TextBox230.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox230.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox230.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox230.Value = "Alunos por Disciplina"
        '
        'TextBox231
        '
        Me.TextBox231.Format = "{0:N1}"
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.718999981880188R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox231.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox231.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox231.Style.Color = System.Drawing.Color.Black
        Me.TextBox231.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox231.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox231.Value = "= MostraIdade"
        '
        'TextBox232
        '
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox232.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox232.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox232.Style.Color = System.Drawing.Color.Black
        Me.TextBox232.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox232.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox232.Value = "= Count(IIf(Fields.Matriculado18 = 'X', 1, Null))"
        '
        'TextBox233
        '
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox233.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox233.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox233.Style.Color = System.Drawing.Color.Black
        Me.TextBox233.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox233.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox233.Value = "=  Count(IIf(Fields.Matriculado19 = ""X"", 1, Null))"
        '
        'TextBox234
        '
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox234.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox234.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox234.Style.Color = System.Drawing.Color.Black
        Me.TextBox234.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox234.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox234.Value = "= Count(IIf(Fields.Matriculado20 = ""X"", 1, Null))"
        '
        'TextBox235
        '
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox235.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox235.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox235.Style.Color = System.Drawing.Color.Black
        Me.TextBox235.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox235.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox235.Value = "= Count(IIf(Fields.Matriculado21 = ""X"", 1, Null))"
        '
        'TextBox236
        '
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox236.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox236.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox236.Style.Color = System.Drawing.Color.Black
        Me.TextBox236.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox236.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox236.Value = "= Count(IIf(Fields.Matriculado22 = ""X"", 1, Null))"
        '
        'TextBox237
        '
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox237.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox237.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox237.Style.Color = System.Drawing.Color.Black
        Me.TextBox237.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox237.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox237.Value = "= Count(IIf(Fields.Matriculado23 = ""X"",1, Null))"
        '
        'TextBox238
        '
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox238.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox238.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox238.Style.Color = System.Drawing.Color.Black
        Me.TextBox238.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox238.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox238.Value = "= Count(IIf(Fields.Matriculado24 = ""X"", 1, Null))"
        '
        'TextBox239
        '
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox239.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox239.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox239.Style.Color = System.Drawing.Color.Black
        Me.TextBox239.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox239.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox239.Value = "= Count(IIf(Fields.Matriculado25 = ""X"", 1, Null))"
        '
        'TextBox240
        '
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox240.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox240.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox240.Style.Color = System.Drawing.Color.Black
        Me.TextBox240.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox240.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox240.Value = "= Count(IIf(Fields.Matriculado26 = ""X"", 1, Null))"
        '
        'TextBox241
        '
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox241.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox241.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox241.Style.Color = System.Drawing.Color.Black
        Me.TextBox241.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox241.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox241.Value = "= Count(IIf(Fields.Matriculado27 = ""X"", 1, Null))"
        '
        'TextBox242
        '
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox242.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox242.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox242.Style.Color = System.Drawing.Color.Black
        Me.TextBox242.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox242.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox242.Value = "= Count(IIf(Fields.Matriculado28 = ""X"", 1, Null))"
        '
        'TextBox243
        '
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox243.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox243.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox243.Style.Color = System.Drawing.Color.Black
        Me.TextBox243.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox243.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox243.Value = "= Count(IIf(Fields.Matriculado29 = ""X"", 1, Null))"
        '
        'TextBox244
        '
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox244.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox244.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox244.Style.Color = System.Drawing.Color.Black
        Me.TextBox244.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox244.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox244.Value = "= Count(IIf(Fields.Matriculado30 = ""X"", 1, Null))"
        '
        'TextBox245
        '
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox245.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox245.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox245.Style.Color = System.Drawing.Color.Black
        Me.TextBox245.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox245.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox245.Value = "= Count(IIf(Fields.Matriculado31 = ""X"", 1, Null))"
        '
        'TextBox246
        '
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox246.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox246.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox246.Style.Color = System.Drawing.Color.Black
        Me.TextBox246.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox246.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox246.Value = "= Count(IIf(Fields.Matriculado32 = ""X"", 1, Null))"
        '
        'TextBox247
        '
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox247.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox247.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox247.Style.Color = System.Drawing.Color.Black
        Me.TextBox247.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox247.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox247.Value = "= Count(IIf(Fields.Matriculado33 = ""X"", 1, Null))"
        '
        'TextBox248
        '
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox248.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox248.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox248.Style.Color = System.Drawing.Color.Black
        Me.TextBox248.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox248.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox248.Value = "= Count(IIf(Fields.Matriculado34 = ""X"", 1, Null))"
        '
        'TextBox249
        '
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox249.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox249.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox249.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox249.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox249.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox249.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox249.Value = ""
        '
        'TextBox250
        '
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox250.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox250.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox250.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox250.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox250.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox250.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox250.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox251
        '
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.184000015258789R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox251.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox251.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox251.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox251.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox251.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox251.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox251.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = False
        Me.TextBox34.Multiline = True
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4037100076675415R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox34.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.Color = System.Drawing.Color.Black
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "Nº MATRIC."
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = False
        Me.TextBox35.Multiline = True
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.182386875152588R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox35.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox35.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.Color = System.Drawing.Color.Black
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "NOME"
        '
        'TextBox132
        '
        Me.TextBox132.Angle = 0R
        Me.TextBox132.CanGrow = False
        Me.TextBox132.Multiline = True
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.719215452671051R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox132.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox132.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox132.Style.Color = System.Drawing.Color.Black
        Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox132.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox132.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox132.Value = "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E"
        '
        'txtDisc1
        '
        Me.txtDisc1.Angle = 0R
        Me.txtDisc1.CanGrow = False
        Me.txtDisc1.KeepTogether = True
        Me.txtDisc1.Multiline = True
        Me.txtDisc1.Name = "txtDisc1"
        Me.txtDisc1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc1.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc1.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc1.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtDisc1.Style.Color = System.Drawing.Color.Black
        Me.txtDisc1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtDisc1.StyleName = ""
        Me.txtDisc1.TextWrap = True
        Me.txtDisc1.Value = "= Space(15)"
        '
        'txtDisc2
        '
        Me.txtDisc2.Angle = 0R
        Me.txtDisc2.CanGrow = False
        Me.txtDisc2.Multiline = True
        Me.txtDisc2.Name = "txtDisc2"
        Me.txtDisc2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc2.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc2.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc2.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc2.Style.Color = System.Drawing.Color.Black
        Me.txtDisc2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtDisc2.Value = "=Space(15)"
        '
        'txtDisc3
        '
        Me.txtDisc3.Angle = 0R
        Me.txtDisc3.CanGrow = False
        Me.txtDisc3.Multiline = True
        Me.txtDisc3.Name = "txtDisc3"
        Me.txtDisc3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc3.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc3.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc3.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc3.Style.Color = System.Drawing.Color.Black
        Me.txtDisc3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc3.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtDisc3.Value = "=Space(15)"
        '
        'txtDisc4
        '
        Me.txtDisc4.Angle = 0R
        Me.txtDisc4.CanGrow = False
        Me.txtDisc4.Multiline = True
        Me.txtDisc4.Name = "txtDisc4"
        Me.txtDisc4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc4.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc4.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc4.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc4.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc4.Style.Color = System.Drawing.Color.Black
        Me.txtDisc4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc4.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc4.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtDisc4.Value = "=Space(15)"
        '
        'txtDisc5
        '
        Me.txtDisc5.Angle = 0R
        Me.txtDisc5.CanGrow = False
        Me.txtDisc5.Multiline = True
        Me.txtDisc5.Name = "txtDisc5"
        Me.txtDisc5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc5.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc5.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc5.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc5.Style.Color = System.Drawing.Color.Black
        Me.txtDisc5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc5.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc5.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtDisc5.Value = "=Space(15)"
        '
        'txtDisc6
        '
        Me.txtDisc6.Angle = 0R
        Me.txtDisc6.CanGrow = False
        Me.txtDisc6.Multiline = True
        Me.txtDisc6.Name = "txtDisc6"
        Me.txtDisc6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc6.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc6.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc6.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc6.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc6.Style.Color = System.Drawing.Color.Black
        Me.txtDisc6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc6.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc6.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtDisc6.Value = "=Space(15)"
        '
        'txtDisc7
        '
        Me.txtDisc7.Angle = 0R
        Me.txtDisc7.CanGrow = False
        Me.txtDisc7.Multiline = True
        Me.txtDisc7.Name = "txtDisc7"
        Me.txtDisc7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc7.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc7.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc7.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc7.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc7.Style.Color = System.Drawing.Color.Black
        Me.txtDisc7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc7.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtDisc7.Value = "=Space(15)"
    End Sub
End Class
End Namespace
