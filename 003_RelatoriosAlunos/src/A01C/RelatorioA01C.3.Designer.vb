Namespace Relatorios.Alunos.A01C
    Partial Public Class RelatorioA01C
        Inherits Telerik.Reporting.Report

        Private Sub InitializeComponentPart3()
            '
            'TextBox56
            '
            Me.TextBox56.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox56.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox56.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox56.Style.Color = System.Drawing.Color.Navy
            Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox56.Value = "P"
            '
            'TextBox64
            '
            Me.TextBox64.Name = "TextBox64"
            Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84000056982040405R), Telerik.Reporting.Drawing.Unit.Cm(0.30000010132789612R))
            Me.TextBox64.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox64.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox64.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox64.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox64.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox64.Style.Color = System.Drawing.Color.Navy
            Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox64.Value = "3º"
            '
            'TextBox9
            '
            Me.TextBox9.Name = "TextBox9"
            Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5198998451232911R), Telerik.Reporting.Drawing.Unit.Cm(0.70010000467300415R))
            Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox9.Style.Color = System.Drawing.Color.Navy
            Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox9.Value = "=Fields.Disciplina14"
            '
            'TextBox44
            '
            Me.TextBox44.Name = "TextBox44"
            Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
            Me.TextBox44.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox44.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox44.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox44.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox44.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox44.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox44.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox44.Style.Color = System.Drawing.Color.Navy
            Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox44.Value = "C"
            '
            'TextBox55
            '
            Me.TextBox55.Name = "TextBox55"
            Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
            Me.TextBox55.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox55.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox55.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox55.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox55.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox55.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox55.Style.Color = System.Drawing.Color.Navy
            Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox55.Value = "P"
            '
            'TextBox77
            '
            Me.TextBox77.Name = "TextBox77"
            Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
            Me.TextBox77.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox77.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox77.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox77.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox77.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox77.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox77.Style.Color = System.Drawing.Color.Navy
            Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox77.Value = "1º"
            '
            'TextBox45
            '
            Me.TextBox45.Name = "TextBox45"
            Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
            Me.TextBox45.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox45.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox45.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox45.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox45.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox45.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox45.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox45.Style.Color = System.Drawing.Color.Navy
            Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox45.Value = "C"
            '
            'TextBox54
            '
            Me.TextBox54.Name = "TextBox54"
            Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.50000011920928955R))
            Me.TextBox54.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox54.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox54.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox54.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox54.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox54.Style.Color = System.Drawing.Color.Navy
            Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox54.Value = "P"
            '
            'TextBox74
            '
            Me.TextBox74.Name = "TextBox74"
            Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84020054340362549R), Telerik.Reporting.Drawing.Unit.Cm(0.29979985952377319R))
            Me.TextBox74.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox74.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox74.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox74.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox74.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox74.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox74.Style.Color = System.Drawing.Color.Navy
            Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox74.Value = "2º"
            '
            'TextBox46
            '
            Me.TextBox46.Name = "TextBox46"
            Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
            Me.TextBox46.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox46.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox46.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox46.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox46.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox46.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox46.Style.Color = System.Drawing.Color.Navy
            Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox46.Value = "C"
            '
            'TextBox53
            '
            Me.TextBox53.Name = "TextBox53"
            Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
            Me.TextBox53.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox53.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox53.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox53.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox53.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox53.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox53.Style.Color = System.Drawing.Color.Navy
            Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox53.Value = "P"
            '
            'TextBox63
            '
            Me.TextBox63.Name = "TextBox63"
            Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84000056982040405R), Telerik.Reporting.Drawing.Unit.Cm(0.30000010132789612R))
            Me.TextBox63.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox63.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox63.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox63.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox63.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox63.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox63.Style.Color = System.Drawing.Color.Navy
            Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox63.Value = "3º"
            '
            'TextBox7
            '
            Me.TextBox7.Name = "TextBox7"
            Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5198998451232911R), Telerik.Reporting.Drawing.Unit.Cm(0.70010000467300415R))
            Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox7.Style.Color = System.Drawing.Color.Navy
            Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox7.Value = "=Fields.Disciplina15"
            '
            'TextBox47
            '
            Me.TextBox47.Name = "TextBox47"
            Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
            Me.TextBox47.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox47.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox47.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox47.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox47.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox47.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox47.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox47.Style.Color = System.Drawing.Color.Navy
            Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox47.Value = "C"
            '
            'TextBox52
            '
            Me.TextBox52.Name = "TextBox52"
            Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
            Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox52.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox52.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox52.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox52.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox52.Style.Color = System.Drawing.Color.Navy
            Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox52.Value = "P"
            '
            'TextBox76
            '
            Me.TextBox76.Name = "TextBox76"
            Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
            Me.TextBox76.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox76.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox76.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox76.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox76.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox76.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox76.Style.Color = System.Drawing.Color.Navy
            Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox76.Value = "1º"
            '
            'TextBox48
            '
            Me.TextBox48.Name = "TextBox48"
            Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
            Me.TextBox48.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox48.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox48.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox48.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox48.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox48.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox48.Style.Color = System.Drawing.Color.Navy
            Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox48.Value = "C"
            '
            'TextBox51
            '
            Me.TextBox51.Name = "TextBox51"
            Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
            Me.TextBox51.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox51.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox51.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox51.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox51.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox51.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox51.Style.Color = System.Drawing.Color.Navy
            Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox51.Value = "P"
            '
            'TextBox75
            '
            Me.TextBox75.Name = "TextBox75"
            Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84020054340362549R), Telerik.Reporting.Drawing.Unit.Cm(0.29979985952377319R))
            Me.TextBox75.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox75.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox75.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox75.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox75.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox75.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox75.Style.Color = System.Drawing.Color.Navy
            Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox75.Value = "2º"
            '
            'TextBox49
            '
            Me.TextBox49.Name = "TextBox49"
            Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
            Me.TextBox49.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox49.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox49.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox49.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox49.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox49.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox49.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox49.Style.Color = System.Drawing.Color.Navy
            Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox49.Value = "C"
            '
            'TextBox50
            '
            Me.TextBox50.Name = "TextBox50"
            Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
            Me.TextBox50.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox50.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox50.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox50.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox50.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox50.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox50.Style.Color = System.Drawing.Color.Navy
            Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox50.Value = "P"
            '
            'TextBox62
            '
            Me.TextBox62.Name = "TextBox62"
            Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84000056982040405R), Telerik.Reporting.Drawing.Unit.Cm(0.30000010132789612R))
            Me.TextBox62.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox62.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox62.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox62.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox62.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox62.Style.Color = System.Drawing.Color.Navy
            Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox62.Value = "3º"
            '
            'TextBox6
            '
            Me.TextBox6.Name = "TextBox6"
            Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5198998451232911R), Telerik.Reporting.Drawing.Unit.Cm(0.70010000467300415R))
            Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox6.Style.Color = System.Drawing.Color.Navy
            Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox6.Value = "=Fields.Disciplina16"
            '
            'TextBox2
            '
            Me.TextBox2.Name = "TextBox2"
            Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5034627914428711R), Telerik.Reporting.Drawing.Unit.Cm(1.5000002384185791R))
            Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox2.Style.BorderColor.Right = System.Drawing.Color.Silver
            Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox2.Style.Color = System.Drawing.Color.Navy
            Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox2.Style.Visible = True
            Me.TextBox2.StyleName = ""
            Me.TextBox2.Value = "Nº Proc."
            '
            'TextBox151
            '
            Me.TextBox151.Name = "TextBox151"
            Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4978356361389161R), Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R))
            Me.TextBox151.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox151.Style.BorderColor.Bottom = System.Drawing.Color.White
            Me.TextBox151.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox151.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox151.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox151.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox151.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox151.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox151.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox151.Style.Color = System.Drawing.Color.Navy
            Me.TextBox151.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox151.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox151.Value = "Nº Matric."
            '
            'TextBox8
            '
            Me.TextBox8.Name = "TextBox8"
            Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5200004577636719R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
            Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox8.Style.BorderColor.Bottom = System.Drawing.Color.White
            Me.TextBox8.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox8.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox8.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox8.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox8.Style.Color = System.Drawing.Color.Navy
            Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox8.Value = "Nome"
            '
            'TextBox154
            '
            Me.TextBox154.Name = "TextBox154"
            Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
            Me.TextBox154.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox154.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox154.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox154.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox154.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox154.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox154.Style.Color = System.Drawing.Color.Navy
            Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox154.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox154.Value = "C"
            '
            'TextBox163
            '
            Me.TextBox163.Name = "TextBox163"
            Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
            Me.TextBox163.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox163.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox163.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox163.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox163.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox163.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox163.Style.Color = System.Drawing.Color.Navy
            Me.TextBox163.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox163.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox163.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox163.Value = "P"
            '
            'TextBox247
            '
            Me.TextBox247.Name = "TextBox247"
            Me.TextBox247.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.83979845046997071R), Telerik.Reporting.Drawing.Unit.Cm(0.30000010132789612R))
            Me.TextBox247.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox247.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox247.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox247.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox247.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox247.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox247.Style.Color = System.Drawing.Color.Navy
            Me.TextBox247.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox247.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox247.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox247.Value = "1º"
            '
            'TextBox156
            '
            Me.TextBox156.Name = "TextBox156"
            Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
            Me.TextBox156.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox156.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox156.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox156.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox156.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox156.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox156.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox156.Style.Color = System.Drawing.Color.Navy
            Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox156.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox156.Value = "C"
            '
            'TextBox171
            '
            Me.TextBox171.Name = "TextBox171"
            Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
            Me.TextBox171.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox171.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox171.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox171.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox171.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox171.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox171.Style.Color = System.Drawing.Color.Navy
            Me.TextBox171.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox171.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox171.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox171.Value = "P"
            '
            'TextBox166
            '
            Me.TextBox166.Name = "TextBox166"
            Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84020054340362549R), Telerik.Reporting.Drawing.Unit.Cm(0.29979985952377319R))
            Me.TextBox166.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox166.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox166.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox166.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox166.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox166.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox166.Style.Color = System.Drawing.Color.Navy
            Me.TextBox166.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox166.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox166.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox166.Value = "2º"
            '
            'TextBox159
            '
            Me.TextBox159.Name = "TextBox159"
            Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.50000011920928955R))
            Me.TextBox159.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox159.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox159.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox159.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox159.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox159.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox159.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox159.Style.Color = System.Drawing.Color.Navy
            Me.TextBox159.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox159.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox159.Value = "C"
            '
            'TextBox179
            '
            Me.TextBox179.Name = "TextBox179"
            Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.50000011920928955R))
            Me.TextBox179.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox179.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox179.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox179.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox179.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox179.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox179.Style.Color = System.Drawing.Color.Navy
            Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox179.Value = "P"
            '
            'TextBox152
            '
            Me.TextBox152.Name = "TextBox152"
            Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.83999991416931152R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
            Me.TextBox152.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox152.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox152.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox152.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox152.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox152.Style.Color = System.Drawing.Color.Navy
            Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox152.Value = "3º"
            '
            'TextBox257
            '
            Me.TextBox257.Name = "TextBox257"
        End Sub
    End Class
End Namespace
