Namespace Relatorios.Alunos.SEC015
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart11()
        Me.TextBox687.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox687.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox687.Style.Color = System.Drawing.Color.Navy
        Me.TextBox687.Style.Font.Name = "Arial"
        Me.TextBox687.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox687.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox687.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox687.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox687.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox687.Value = "AV"
        '
        'TextBox688
        '
        Me.TextBox688.Name = "TextBox688"
        Me.TextBox688.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox688.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox688.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox688.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox688.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox688.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox688.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox688.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox688.Style.Color = System.Drawing.Color.Navy
        Me.TextBox688.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox688.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox688.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox688.Value = "= Fields.Disc4"
        '
        'TextBox689
        '
        Me.TextBox689.Name = "TextBox689"
        Me.TextBox689.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox689.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox689.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox689.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox689.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox689.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox689.Style.Color = System.Drawing.Color.Navy
        Me.TextBox689.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox689.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox689.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox689.Value = "= Fields.TipoFormacao4"
        '
        'TextBox690
        '
        Me.TextBox690.Name = "TextBox690"
        Me.TextBox690.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox690.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox690.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox690.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox690.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox690.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox690.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox690.Style.Color = System.Drawing.Color.Navy
        Me.TextBox690.Style.Font.Name = "Arial"
        Me.TextBox690.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox690.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox690.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox690.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox690.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox690.Value = "FJ"
        '
        'TextBox691
        '
        Me.TextBox691.Name = "TextBox691"
        Me.TextBox691.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox691.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox691.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox691.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox691.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox691.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox691.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox691.Style.Color = System.Drawing.Color.Navy
        Me.TextBox691.Style.Font.Name = "Arial"
        Me.TextBox691.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox691.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox691.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox691.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox691.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox691.Value = "FI"
        '
        'TextBox692
        '
        Me.TextBox692.Name = "TextBox692"
        Me.TextBox692.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox692.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox692.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox692.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox692.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox692.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox692.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox692.Style.Color = System.Drawing.Color.Navy
        Me.TextBox692.Style.Font.Name = "Arial"
        Me.TextBox692.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox692.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox692.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox692.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox692.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox692.Value = "CF"
        '
        'TextBox693
        '
        Me.TextBox693.Name = "TextBox693"
        Me.TextBox693.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox693.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox693.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox693.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox693.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox693.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox693.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox693.Style.Color = System.Drawing.Color.Navy
        Me.TextBox693.Style.Font.Name = "Arial"
        Me.TextBox693.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox693.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox693.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox693.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox693.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox693.Value = "CI"
        '
        'TextBox694
        '
        Me.TextBox694.Name = "TextBox694"
        Me.TextBox694.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox694.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox694.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox694.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox694.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox694.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox694.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox694.Style.Color = System.Drawing.Color.Navy
        Me.TextBox694.Style.Font.Name = "Arial"
        Me.TextBox694.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox694.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox694.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox694.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox694.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox694.Value = "AV"
        '
        'TextBox695
        '
        Me.TextBox695.Name = "TextBox695"
        Me.TextBox695.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000004768371582R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox695.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox695.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox695.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox695.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox695.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox695.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox695.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox695.Style.Color = System.Drawing.Color.Navy
        Me.TextBox695.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox695.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox695.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox695.Value = "= Fields.Disc5"
        '
        'TextBox696
        '
        Me.TextBox696.Name = "TextBox696"
        Me.TextBox696.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000004768371582R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox696.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox696.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox696.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox696.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox696.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox696.Style.Color = System.Drawing.Color.Navy
        Me.TextBox696.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox696.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox696.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox696.Value = "= Fields.TipoFormacao5"
        '
        'TextBox697
        '
        Me.TextBox697.Name = "TextBox697"
        Me.TextBox697.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox697.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox697.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox697.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox697.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox697.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox697.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox697.Style.Color = System.Drawing.Color.Navy
        Me.TextBox697.Style.Font.Name = "Arial"
        Me.TextBox697.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox697.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox697.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox697.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox697.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox697.Value = "FJ"
        '
        'TextBox698
        '
        Me.TextBox698.Name = "TextBox698"
        Me.TextBox698.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox698.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox698.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox698.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox698.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox698.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox698.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox698.Style.Color = System.Drawing.Color.Navy
        Me.TextBox698.Style.Font.Name = "Arial"
        Me.TextBox698.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox698.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox698.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox698.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox698.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox698.Value = "FI"
        '
        'TextBox699
        '
        Me.TextBox699.Name = "TextBox699"
        Me.TextBox699.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox699.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox699.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox699.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox699.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox699.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox699.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox699.Style.Color = System.Drawing.Color.Navy
        Me.TextBox699.Style.Font.Name = "Arial"
        Me.TextBox699.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox699.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox699.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox699.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox699.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox699.Value = "CF"
        '
        'TextBox700
        '
        Me.TextBox700.Name = "TextBox700"
        Me.TextBox700.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox700.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox700.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox700.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox700.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox700.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox700.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox700.Style.Color = System.Drawing.Color.Navy
        Me.TextBox700.Style.Font.Name = "Arial"
        Me.TextBox700.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox700.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox700.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox700.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox700.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox700.Value = "CI"
        '
        'TextBox701
        '
        Me.TextBox701.Name = "TextBox701"
        Me.TextBox701.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox701.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox701.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox701.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox701.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox701.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox701.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox701.Style.Color = System.Drawing.Color.Navy
        Me.TextBox701.Style.Font.Name = "Arial"
        Me.TextBox701.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox701.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox701.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox701.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox701.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox701.Value = "AV"
        '
        'TextBox702
        '
        Me.TextBox702.Name = "TextBox702"
        Me.TextBox702.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox702.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox702.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox702.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox702.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox702.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox702.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox702.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox702.Style.Color = System.Drawing.Color.Navy
        Me.TextBox702.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox702.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox702.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox702.Value = "= Fields.Disc6"
        '
        'TextBox703
        '
        Me.TextBox703.Name = "TextBox703"
        Me.TextBox703.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox703.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox703.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox703.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox703.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox703.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox703.Style.Color = System.Drawing.Color.Navy
        Me.TextBox703.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox703.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox703.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox703.Value = "= Fields.TipoFormacao6"
        '
        'TextBox704
        '
        Me.TextBox704.Name = "TextBox704"
        Me.TextBox704.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox704.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox704.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox704.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox704.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox704.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox704.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox704.Style.Color = System.Drawing.Color.Navy
        Me.TextBox704.Style.Font.Name = "Arial"
        Me.TextBox704.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox704.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox704.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox704.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox704.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox704.Value = "FJ"
        '
        'TextBox705
        '
        Me.TextBox705.Name = "TextBox705"
        Me.TextBox705.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox705.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox705.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox705.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox705.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox705.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox705.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox705.Style.Color = System.Drawing.Color.Navy
        Me.TextBox705.Style.Font.Name = "Arial"
        Me.TextBox705.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox705.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox705.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox705.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox705.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox705.Value = "FI"
        '
        'TextBox706
        '
        Me.TextBox706.Name = "TextBox706"
        Me.TextBox706.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox706.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox706.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox706.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox706.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox706.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox706.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox706.Style.Color = System.Drawing.Color.Navy
        Me.TextBox706.Style.Font.Name = "Arial"
        Me.TextBox706.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox706.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox706.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox706.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox706.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox706.Value = "CF"
        '
        'TextBox707
        '
        Me.TextBox707.Name = "TextBox707"
        Me.TextBox707.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox707.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox707.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox707.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox707.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox707.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox707.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox707.Style.Color = System.Drawing.Color.Navy
        Me.TextBox707.Style.Font.Name = "Arial"
        Me.TextBox707.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox707.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox707.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox707.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox707.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox707.Value = "CI"
        '
        'TextBox708
        '
        Me.TextBox708.Name = "TextBox708"
        Me.TextBox708.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox708.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox708.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox708.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox708.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox708.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox708.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox708.Style.Color = System.Drawing.Color.Navy
        Me.TextBox708.Style.Font.Name = "Arial"
        Me.TextBox708.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox708.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox708.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox708.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox708.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox708.Value = "AV"
        '
        'TextBox709
        '
        Me.TextBox709.Name = "TextBox709"
        Me.TextBox709.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox709.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox709.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox709.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox709.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox709.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox709.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox709.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox709.Style.Color = System.Drawing.Color.Navy
        Me.TextBox709.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox709.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox709.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox709.Value = "= Fields.Disc7"
        '
        'TextBox710
        '
        Me.TextBox710.Name = "TextBox710"
        Me.TextBox710.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox710.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox710.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox710.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox710.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox710.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox710.Style.Color = System.Drawing.Color.Navy
        Me.TextBox710.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox710.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox710.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox710.Value = "= Fields.TipoFormacao7"
        '
        'TextBox711
        '
        Me.TextBox711.Name = "TextBox711"
        Me.TextBox711.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox711.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox711.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox711.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox711.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox711.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox711.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox711.Style.Color = System.Drawing.Color.Navy
        Me.TextBox711.Style.Font.Name = "Arial"
        Me.TextBox711.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox711.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox711.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox711.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox711.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox711.Value = "FJ"
        '
        'TextBox712
        '
        Me.TextBox712.Name = "TextBox712"
        Me.TextBox712.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox712.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox712.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox712.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox712.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox712.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox712.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox712.Style.Color = System.Drawing.Color.Navy
        Me.TextBox712.Style.Font.Name = "Arial"
        Me.TextBox712.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox712.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox712.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox712.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox712.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox712.Value = "FI"
        '
        'TextBox713
        '
        Me.TextBox713.Name = "TextBox713"
        Me.TextBox713.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox713.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox713.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox713.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox713.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox713.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox713.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox713.Style.Color = System.Drawing.Color.Navy
        Me.TextBox713.Style.Font.Name = "Arial"
        Me.TextBox713.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox713.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox713.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox713.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox713.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox713.Value = "CF"
        '
        'TextBox714
        '
        Me.TextBox714.Name = "TextBox714"
        Me.TextBox714.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox714.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox714.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox714.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox714.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox714.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox714.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox714.Style.Color = System.Drawing.Color.Navy
        Me.TextBox714.Style.Font.Name = "Arial"
        Me.TextBox714.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox714.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox714.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox714.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox714.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox714.Value = "CI"
        '
        'TextBox715
        '
        Me.TextBox715.Name = "TextBox715"
        Me.TextBox715.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox715.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox715.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox715.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox715.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox715.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox715.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox715.Style.Color = System.Drawing.Color.Navy
        Me.TextBox715.Style.Font.Name = "Arial"
        Me.TextBox715.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox715.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox715.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox715.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox715.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox715.Value = "AV"
        '
        'TextBox716
        '
        Me.TextBox716.Name = "TextBox716"
        Me.TextBox716.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox716.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox716.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox716.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox716.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox716.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox716.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox716.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox716.Style.Color = System.Drawing.Color.Navy
        Me.TextBox716.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox716.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox716.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox716.Value = "= Fields.Disc8"
        '
        'TextBox717
        '
        Me.TextBox717.Name = "TextBox717"
        Me.TextBox717.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox717.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox717.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox717.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox717.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox717.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox717.Style.Color = System.Drawing.Color.Navy
        Me.TextBox717.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox717.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox717.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox717.Value = "= Fields.TipoFormacao8"
        '
        'TextBox718
        '
        Me.TextBox718.Name = "TextBox718"
        Me.TextBox718.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox718.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox718.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox718.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox718.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox718.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox718.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox718.Style.Color = System.Drawing.Color.Navy
        Me.TextBox718.Style.Font.Name = "Arial"
        Me.TextBox718.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox718.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox718.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox718.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox718.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox718.Value = "FJ"
        '
        'TextBox719
        '
        Me.TextBox719.Name = "TextBox719"
        Me.TextBox719.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox719.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox719.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox719.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox719.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox719.Style.BorderColor.Top = System.Drawing.Color.White
    End Sub
End Class
End Namespace
