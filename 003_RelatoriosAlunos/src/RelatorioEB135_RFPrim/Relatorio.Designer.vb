Namespace Relatorios.Alunos.RelatorioEB135_RFPrim
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart3()
        '
        'TextBox388
        '
        Me.TextBox388.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox388.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox388.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox388.Style.Color = System.Drawing.Color.Navy
        Me.TextBox388.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox388.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox388.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox388.StyleName = ""
        Me.TextBox388.Value = "=Fields.Disc10"
        '
        'TextBox389
        '
        Me.TextBox389.Angle = 270.0R
        Me.TextBox389.Name = "TextBox389"
        Me.TextBox389.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.TextBox389.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox389.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox389.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox389.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox389.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox389.Style.Color = System.Drawing.Color.Navy
        Me.TextBox389.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox389.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox389.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox389.StyleName = ""
        Me.TextBox389.Value = "=Fields.Disc11"
        '
        'TextBox390
        '
        Me.TextBox390.Angle = 270.0R
        Me.TextBox390.Name = "TextBox390"
        Me.TextBox390.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.TextBox390.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox390.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox390.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox390.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox390.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox390.Style.Color = System.Drawing.Color.Navy
        Me.TextBox390.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox390.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox390.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox390.StyleName = ""
        Me.TextBox390.Value = "=Fields.Disc12"
        '
        'TextBox391
        '
        Me.TextBox391.Angle = 270.0R
        Me.TextBox391.Name = "TextBox391"
        Me.TextBox391.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.TextBox391.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox391.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox391.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox391.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox391.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox391.Style.Color = System.Drawing.Color.Navy
        Me.TextBox391.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox391.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox391.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox391.StyleName = ""
        Me.TextBox391.Value = "=Fields.Disc13"
        '
        'TextBox392
        '
        Me.TextBox392.Angle = 270.0R
        Me.TextBox392.Name = "TextBox392"
        Me.TextBox392.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.TextBox392.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox392.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox392.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox392.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox392.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox392.Style.Color = System.Drawing.Color.Navy
        Me.TextBox392.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox392.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox392.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox392.StyleName = ""
        Me.TextBox392.Value = "=Fields.Disc14"
        '
        'TextBox393
        '
        Me.TextBox393.Angle = 270.0R
        Me.TextBox393.Name = "TextBox393"
        Me.TextBox393.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.TextBox393.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox393.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox393.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox393.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox393.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox393.Style.Color = System.Drawing.Color.Navy
        Me.TextBox393.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox393.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox393.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox393.StyleName = ""
        Me.TextBox393.Value = "=Fields.Disc15"
        '
        'TextBox394
        '
        Me.TextBox394.Angle = 270.0R
        Me.TextBox394.Name = "TextBox394"
        Me.TextBox394.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.TextBox394.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox394.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox394.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox394.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox394.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox394.Style.Color = System.Drawing.Color.Navy
        Me.TextBox394.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox394.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox394.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox394.StyleName = ""
        Me.TextBox394.TextWrap = True
        Me.TextBox394.Value = "=Fields.Disc16"
        '
        'TextBox395
        '
        Me.TextBox395.Angle = 270.0R
        Me.TextBox395.Name = "TextBox395"
        Me.TextBox395.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.TextBox395.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox395.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox395.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox395.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox395.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox395.Style.Color = System.Drawing.Color.Navy
        Me.TextBox395.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox395.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox395.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox395.StyleName = ""
        Me.TextBox395.Value = "=Fields.Disc17"
        '
        'TextBox396
        '
        Me.TextBox396.Angle = 270.0R
        Me.TextBox396.Name = "TextBox396"
        Me.TextBox396.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.TextBox396.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox396.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox396.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox396.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox396.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox396.Style.Color = System.Drawing.Color.Navy
        Me.TextBox396.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox396.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox396.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox396.StyleName = ""
        Me.TextBox396.Value = "MÉDIA"
        '
        'TextBox397
        '
        Me.TextBox397.Angle = 270.0R
        Me.TextBox397.Name = "TextBox397"
        Me.TextBox397.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.TextBox397.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox397.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox397.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox397.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox397.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox397.Style.Color = System.Drawing.Color.Navy
        Me.TextBox397.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox397.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox397.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox397.StyleName = ""
        Me.TextBox397.Value = "NEGATIVAS"
        '
        'TextBox398
        '
        Me.TextBox398.Angle = 270.0R
        Me.TextBox398.Name = "TextBox398"
        Me.TextBox398.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.TextBox398.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox398.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox398.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox398.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox398.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox398.Style.Color = System.Drawing.Color.Navy
        Me.TextBox398.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox398.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox398.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox398.StyleName = ""
        Me.TextBox398.Value = "FALTAS"
        '
        'TextBox188
        '
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4816668033599854R), Telerik.Reporting.Drawing.Unit.Cm(1.0124417543411255R))
        Me.TextBox188.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox188.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox188.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox188.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox188.Style.Color = System.Drawing.Color.Navy
        Me.TextBox188.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox188.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox188.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox188.Value = "Nº NEG."
        '
        'TextBox190
        '
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4816668033599854R), Telerik.Reporting.Drawing.Unit.Cm(1.0124417543411255R))
        Me.TextBox190.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox190.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox190.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox190.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox190.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox190.Style.Color = System.Drawing.Color.Navy
        Me.TextBox190.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox190.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox190.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox190.Value = "Nº ALUNOS " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "M - F"
        '
        'TextBox192
        '
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4816668033599854R), Telerik.Reporting.Drawing.Unit.Cm(1.0124417543411255R))
        Me.TextBox192.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox192.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox192.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox192.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox192.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox192.Style.Color = System.Drawing.Color.Navy
        Me.TextBox192.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox192.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox192.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox192.Value = "% ALUNOS "
        '
        'TextBox195
        '
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.297547817230225R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox195.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox195.Style.Color = System.Drawing.Color.Navy
        Me.TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox195.Value = "Habilitações"
        '
        'TextBox197
        '
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox197.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox197.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox197.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox197.Style.Color = System.Drawing.Color.Navy
        Me.TextBox197.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox197.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox197.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox197.Value = "Nº Alunos Turma"
        '
        'TextBox199
        '
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox199.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox199.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox199.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox199.Style.Color = System.Drawing.Color.Navy
        Me.TextBox199.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox199.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox199.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox199.Value = "Nº Alunos Ano"
        '
        'TextBox202
        '
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox202.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox202.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox202.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox202.Style.Color = System.Drawing.Color.Navy
        Me.TextBox202.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox202.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox202.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox202.StyleName = ""
        Me.TextBox202.Value = "Média Turma"
        '
        'TextBox204
        '
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox204.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox204.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox204.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox204.Style.Color = System.Drawing.Color.Navy
        Me.TextBox204.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox204.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox204.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox204.StyleName = ""
        Me.TextBox204.Value = "Média    Ano"
        '
        'TextBox206
        '
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox206.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox206.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox206.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox206.Style.Color = System.Drawing.Color.Navy
        Me.TextBox206.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox206.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox206.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox206.StyleName = ""
        Me.TextBox206.Value = "Desvio"
        '
        'TextBox227
        '
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.297547817230225R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox227.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox227.Style.Color = System.Drawing.Color.Navy
        Me.TextBox227.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox227.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox227.Value = "Habilitações"
        '
        'TextBox228
        '
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox228.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox228.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox228.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox228.Style.Color = System.Drawing.Color.Navy
        Me.TextBox228.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox228.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox228.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox228.Value = "Nº Alunos Turma"
        '
        'TextBox229
        '
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox229.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox229.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox229.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox229.Style.Color = System.Drawing.Color.Navy
        Me.TextBox229.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox229.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox229.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox229.Value = "Nº Alunos Ano"
        '
        'TextBox230
        '
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox230.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox230.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox230.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox230.Style.Color = System.Drawing.Color.Navy
        Me.TextBox230.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox230.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox230.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox230.StyleName = ""
        Me.TextBox230.Value = "Média Turma"
        '
        'TextBox231
        '
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox231.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox231.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox231.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox231.Style.Color = System.Drawing.Color.Navy
        Me.TextBox231.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox231.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox231.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox231.StyleName = ""
        Me.TextBox231.Value = "Média    Ano"
        '
        'TextBox232
        '
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox232.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox232.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox232.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox232.Style.Color = System.Drawing.Color.Navy
        Me.TextBox232.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox232.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox232.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox232.StyleName = ""
        Me.TextBox232.Value = "Desvio"
        '
        'TextBox240
        '
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.297547817230225R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox240.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox240.Style.Color = System.Drawing.Color.Navy
        Me.TextBox240.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox240.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox240.Value = "Habilitações"
        '
        'TextBox241
        '
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox241.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox241.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox241.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox241.Style.Color = System.Drawing.Color.Navy
        Me.TextBox241.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox241.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox241.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox241.Value = "Nº Alunos Turma"
        '
        'TextBox242
        '
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox242.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox242.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox242.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox242.Style.Color = System.Drawing.Color.Navy
        Me.TextBox242.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox242.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox242.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox242.Value = "Nº Alunos Ano"
        '
        'TextBox243
        '
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox243.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox243.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox243.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox243.Style.Color = System.Drawing.Color.Navy
        Me.TextBox243.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox243.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox243.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox243.StyleName = ""
        Me.TextBox243.Value = "Média Turma"
        '
        'TextBox244
        '
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox244.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox244.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox244.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox244.Style.Color = System.Drawing.Color.Navy
        Me.TextBox244.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox244.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox244.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox244.StyleName = ""
        Me.TextBox244.Value = "Média    Ano"
        '
        'TextBox245
        '
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox245.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox245.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox245.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox245.Style.Color = System.Drawing.Color.Navy
        Me.TextBox245.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox245.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox245.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox245.StyleName = ""
        Me.TextBox245.Value = "Desvio"
        '
        'TextBox266
        '
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.297547817230225R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox266.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox266.Style.Color = System.Drawing.Color.Navy
        Me.TextBox266.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox266.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox266.Value = "Habilitações"
        '
        'TextBox267
        '
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox267.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox267.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox267.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox267.Style.Color = System.Drawing.Color.Navy
        Me.TextBox267.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox267.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox267.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox267.Value = "Nº Alunos Turma"
        '
        'TextBox268
        '
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox268.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox268.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox268.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox268.Style.Color = System.Drawing.Color.Navy
        Me.TextBox268.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox268.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox268.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox268.Value = "Nº Alunos Ano"
        '
        'TextBox269
        '
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox269.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox269.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox269.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox269.Style.Color = System.Drawing.Color.Navy
        Me.TextBox269.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox269.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox269.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox269.StyleName = ""
        Me.TextBox269.Value = "Média Turma"
        '
        'TextBox270
        '
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox270.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox270.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox270.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox270.Style.Color = System.Drawing.Color.Navy
        Me.TextBox270.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox270.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox270.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox270.StyleName = ""
        Me.TextBox270.Value = "Média    Ano"
        '
        'TextBox271
        '
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox271.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox271.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox271.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox271.Style.Color = System.Drawing.Color.Navy
        Me.TextBox271.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox271.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox271.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox271.StyleName = ""
        Me.TextBox271.Value = "Desvio"
        '
        'TextBox286
        '
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.297547817230225R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox286.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox286.Style.Color = System.Drawing.Color.Navy
        Me.TextBox286.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox286.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox286.Value = "Habilitações"
        '
        'TextBox287
        '
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox287.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox287.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox287.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox287.Style.Color = System.Drawing.Color.Navy
        Me.TextBox287.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox287.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox287.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox287.Value = "Nº Alunos Turma"
        '
        'TextBox288
        '
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox288.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox288.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox288.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox288.Style.Color = System.Drawing.Color.Navy
        Me.TextBox288.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox288.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox288.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox288.Value = "Nº Alunos Ano"
        '
        'TextBox289
        '
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox289.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox289.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox289.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox289.Style.Color = System.Drawing.Color.Navy
        Me.TextBox289.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox289.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox289.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox289.StyleName = ""
        Me.TextBox289.Value = "Média Turma"
        '
        'TextBox290
        '
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox290.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox290.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox290.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox290.Style.Color = System.Drawing.Color.Navy
        Me.TextBox290.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox290.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox290.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox290.StyleName = ""
        Me.TextBox290.Value = "Média    Ano"
    End Sub
End Class
End Namespace
