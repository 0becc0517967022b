Namespace Relatorios.Alunos.EB115
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart2()
        '
        'TextBox53
        '
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox53.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox53.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox53.Style.Color = System.Drawing.Color.Navy
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.Value = "= Fields.C48doCabecalho"
        '
        'TextBox73
        '
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R), Telerik.Reporting.Drawing.Unit.Cm(1.2499998807907104R))
        Me.TextBox73.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox73.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox73.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox73.Style.Color = System.Drawing.Color.Navy
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.Value = "Nº."
        '
        'TextBox45
        '
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(1.249999761581421R))
        Me.TextBox45.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox45.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox45.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox45.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox45.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox45.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox45.Style.Color = System.Drawing.Color.Navy
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "NOME"
        '
        'TextBox74
        '
        Me.TextBox74.CanGrow = False
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.TextBox74.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox74.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox74.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox74.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox74.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox74.Style.Color = System.Drawing.Color.Navy
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox74.Value = "LEGENDA " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{Fields.Legenda}"
        '
        'TextBox46
        '
        Me.TextBox46.Angle = 270.0R
        Me.TextBox46.CanGrow = False
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000810623169R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox46.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox46.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox46.Style.Color = System.Drawing.Color.Navy
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "= Fields.C1doCabecalho"
        '
        'TextBox78
        '
        Me.TextBox78.Angle = 270.0R
        Me.TextBox78.CanGrow = False
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000810623169R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox78.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox78.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox78.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox78.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox78.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox78.Style.Color = System.Drawing.Color.Navy
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "= Fields.C2doCabecalho"
        '
        'TextBox84
        '
        Me.TextBox84.Angle = 270.0R
        Me.TextBox84.CanGrow = False
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000810623169R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox84.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox84.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox84.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox84.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox84.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox84.Style.Color = System.Drawing.Color.Navy
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox84.Value = "= Fields.C3doCabecalho"
        '
        'TextBox77
        '
        Me.TextBox77.Angle = 270.0R
        Me.TextBox77.CanGrow = False
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000810623169R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox77.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox77.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox77.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox77.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox77.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox77.Style.Color = System.Drawing.Color.Navy
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.Value = "= Fields.C4doCabecalho"
        '
        'TextBox80
        '
        Me.TextBox80.Angle = 270.0R
        Me.TextBox80.CanGrow = False
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000810623169R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox80.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox80.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox80.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox80.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox80.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox80.Style.Color = System.Drawing.Color.Navy
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Value = "= Fields.C5doCabecalho"
        '
        'TextBox86
        '
        Me.TextBox86.Angle = 270.0R
        Me.TextBox86.CanGrow = False
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150001406669617R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox86.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox86.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox86.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox86.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox86.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox86.Style.Color = System.Drawing.Color.Navy
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.Value = "= Fields.C6doCabecalho"
        '
        'TextBox89
        '
        Me.TextBox89.Angle = 270.0R
        Me.TextBox89.CanGrow = False
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox89.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox89.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox89.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox89.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox89.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox89.Style.Color = System.Drawing.Color.Navy
        Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox89.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox89.Value = "= Fields.C7doCabecalho"
        '
        'TextBox91
        '
        Me.TextBox91.Angle = 270.0R
        Me.TextBox91.CanGrow = False
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox91.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox91.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox91.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox91.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox91.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox91.Style.Color = System.Drawing.Color.Navy
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "= Fields.C8doCabecalho"
        '
        'TextBox93
        '
        Me.TextBox93.Angle = 270.0R
        Me.TextBox93.CanGrow = False
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox93.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox93.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox93.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox93.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox93.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox93.Style.Color = System.Drawing.Color.Navy
        Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox93.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox93.Value = "= Fields.C9doCabecalho"
        '
        'TextBox95
        '
        Me.TextBox95.Angle = 270.0R
        Me.TextBox95.CanGrow = False
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox95.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox95.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox95.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox95.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox95.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox95.Style.Color = System.Drawing.Color.Navy
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox95.Value = "= Fields.C10doCabecalho"
        '
        'TextBox134
        '
        Me.TextBox134.Angle = 270.0R
        Me.TextBox134.CanGrow = False
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox134.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox134.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox134.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox134.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox134.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox134.Style.Color = System.Drawing.Color.Navy
        Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox134.Value = "= Fields.C11doCabecalho"
        '
        'TextBox82
        '
        Me.TextBox82.Angle = 270.0R
        Me.TextBox82.CanGrow = False
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox82.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox82.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox82.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox82.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox82.Style.Color = System.Drawing.Color.Navy
        Me.TextBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox82.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox82.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox82.Value = "= Fields.C12doCabecalho"
        '
        'TextBox181
        '
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R), Telerik.Reporting.Drawing.Unit.Cm(1.2499998807907104R))
        Me.TextBox181.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox181.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox181.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox181.Style.Color = System.Drawing.Color.Navy
        Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox181.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox181.Value = "Nº."
        '
        'TextBox182
        '
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(1.249999761581421R))
        Me.TextBox182.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox182.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox182.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox182.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox182.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox182.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox182.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox182.Style.Color = System.Drawing.Color.Navy
        Me.TextBox182.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox182.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox182.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox182.Value = "NOME"
        '
        'TextBox183
        '
        Me.TextBox183.CanGrow = False
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.TextBox183.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox183.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox183.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox183.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox183.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox183.Style.Color = System.Drawing.Color.Navy
        Me.TextBox183.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox183.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox183.Value = "LEGENDA " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{Fields.Legenda}"
        '
        'TextBox184
        '
        Me.TextBox184.Angle = 270.0R
        Me.TextBox184.CanGrow = False
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox184.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox184.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox184.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox184.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox184.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox184.Style.Color = System.Drawing.Color.Navy
        Me.TextBox184.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox184.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox184.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox184.Value = "= Fields.C13doCabecalho"
        '
        'TextBox185
        '
        Me.TextBox185.Angle = 270.0R
        Me.TextBox185.CanGrow = False
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox185.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox185.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox185.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox185.Style.Color = System.Drawing.Color.Navy
        Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox185.Value = "= Fields.C14doCabecalho"
        '
        'TextBox186
        '
        Me.TextBox186.Angle = 270.0R
        Me.TextBox186.CanGrow = False
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox186.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox186.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox186.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox186.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox186.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox186.Style.Color = System.Drawing.Color.Navy
        Me.TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox186.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox186.Value = "= Fields.C15doCabecalho"
        '
        'TextBox187
        '
        Me.TextBox187.Angle = 270.0R
        Me.TextBox187.CanGrow = False
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox187.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox187.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox187.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox187.Style.Color = System.Drawing.Color.Navy
        Me.TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox187.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox187.Value = "= Fields.C16doCabecalho"
        '
        'TextBox188
        '
        Me.TextBox188.Angle = 270.0R
        Me.TextBox188.CanGrow = False
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox188.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox188.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox188.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox188.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox188.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox188.Style.Color = System.Drawing.Color.Navy
        Me.TextBox188.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox188.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox188.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox188.Value = "= Fields.C17doCabecalho"
        '
        'TextBox189
        '
        Me.TextBox189.Angle = 270.0R
        Me.TextBox189.CanGrow = False
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox189.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox189.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox189.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox189.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox189.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox189.Style.Color = System.Drawing.Color.Navy
        Me.TextBox189.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox189.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox189.Value = "= Fields.C18doCabecalho"
        '
        'TextBox190
        '
        Me.TextBox190.Angle = 270.0R
        Me.TextBox190.CanGrow = False
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000810623169R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox190.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox190.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox190.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox190.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox190.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox190.Style.Color = System.Drawing.Color.Navy
        Me.TextBox190.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox190.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox190.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox190.Value = "= Fields.C19doCabecalho"
        '
        'TextBox191
        '
        Me.TextBox191.Angle = 270.0R
        Me.TextBox191.CanGrow = False
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox191.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox191.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox191.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox191.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox191.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox191.Style.Color = System.Drawing.Color.Navy
        Me.TextBox191.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox191.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox191.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox191.Value = "= Fields.C20doCabecalho"
        '
        'TextBox192
        '
        Me.TextBox192.Angle = 270.0R
        Me.TextBox192.CanGrow = False
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox192.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox192.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox192.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox192.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox192.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox192.Style.Color = System.Drawing.Color.Navy
        Me.TextBox192.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox192.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox192.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox192.Value = "= Fields.C21doCabecalho"
        '
        'TextBox193
        '
        Me.TextBox193.Angle = 270.0R
        Me.TextBox193.CanGrow = False
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox193.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox193.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox193.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox193.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox193.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox193.Style.Color = System.Drawing.Color.Navy
        Me.TextBox193.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox193.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox193.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox193.Value = "= Fields.C22doCabecalho"
        '
        'TextBox194
        '
        Me.TextBox194.Angle = 270.0R
        Me.TextBox194.CanGrow = False
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000810623169R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox194.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox194.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox194.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox194.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox194.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox194.Style.Color = System.Drawing.Color.Navy
        Me.TextBox194.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox194.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox194.Value = "= Fields.C23doCabecalho"
        '
        'TextBox195
        '
        Me.TextBox195.Angle = 270.0R
        Me.TextBox195.CanGrow = False
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox195.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox195.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox195.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox195.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox195.Style.Color = System.Drawing.Color.Navy
        Me.TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox195.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox195.Value = "= Fields.C24doCabecalho"
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R), Telerik.Reporting.Drawing.Unit.Cm(1.2499998807907104R))
        Me.TextBox66.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox66.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox66.Style.Color = System.Drawing.Color.Navy
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "Nº."
        '
        'TextBox67
        '
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(1.249999761581421R))
        Me.TextBox67.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox67.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox67.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox67.Style.Color = System.Drawing.Color.Navy
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.Value = "NOME"
        '
        'TextBox68
        '
        Me.TextBox68.CanGrow = False
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.TextBox68.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox68.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox68.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox68.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox68.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox68.Style.Color = System.Drawing.Color.Navy
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.Value = "LEGENDA " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{Fields.Legenda}"
        '
        'TextBox108
        '
        Me.TextBox108.Angle = 270.0R
        Me.TextBox108.CanGrow = False
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox108.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox108.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox108.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox108.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox108.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox108.Style.Color = System.Drawing.Color.Navy
        Me.TextBox108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox108.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox108.Value = "= Fields.C25doCabecalho"
        '
        'TextBox69
        '
        Me.TextBox69.Angle = 270.0R
        Me.TextBox69.CanGrow = False
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox69.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox69.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox69.Style.Color = System.Drawing.Color.Navy
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.Value = "= Fields.C26doCabecalho"
        '
        'TextBox70
        '
        Me.TextBox70.Angle = 270.0R
        Me.TextBox70.CanGrow = False
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(3.249999761581421R))
        Me.TextBox70.Style.BackgroundColor = System.Drawing.Color.Silver
    End Sub
End Class
End Namespace
