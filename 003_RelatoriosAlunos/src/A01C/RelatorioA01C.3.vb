Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting


Namespace Relatorios.Alunos.A01C
    Partial Public Class RelatorioA01C
        Inherits Telerik.Reporting.Report

        Private Sub InitializeComponentPart5()
            Me.TextBox221.Name = "TextBox221"
            Me.TextBox221.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42), Telerik.Reporting.Drawing.Unit.Cm(0.5))
            Me.TextBox221.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox221.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox221.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox221.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox221.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox221.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
            Me.TextBox221.Style.Color = System.Drawing.Color.Navy
            Me.TextBox221.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox221.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox221.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox221.Value = "P"
            '
            'TextBox222
            '
            Me.TextBox222.Name = "TextBox222"
            Me.TextBox222.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8402005434036255R), Telerik.Reporting.Drawing.Unit.Cm(0.29979985952377319R))
            Me.TextBox222.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox222.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox222.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox222.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox222.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox222.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox222.Style.Color = System.Drawing.Color.Navy
            Me.TextBox222.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox222.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox222.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox222.Value = "2º"
            '
            'TextBox234
            '
            Me.TextBox234.Name = "TextBox234"
            Me.TextBox234.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42), Telerik.Reporting.Drawing.Unit.Cm(0.5))
            Me.TextBox234.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox234.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox234.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox234.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox234.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox234.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox234.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
            Me.TextBox234.Style.Color = System.Drawing.Color.Navy
            Me.TextBox234.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox234.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox234.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox234.Value = "C"
            '
            'TextBox218
            '
            Me.TextBox218.Name = "TextBox218"
            Me.TextBox218.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.5))
            Me.TextBox218.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox218.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox218.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox218.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox218.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox218.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
            Me.TextBox218.Style.Color = System.Drawing.Color.Navy
            Me.TextBox218.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox218.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox218.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox218.Value = "P"
            '
            'TextBox253
            '
            Me.TextBox253.Name = "TextBox253"
            Me.TextBox253.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8400006890296936R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
            Me.TextBox253.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox253.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox253.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox253.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox253.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox253.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox253.Style.Color = System.Drawing.Color.Navy
            Me.TextBox253.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox253.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox253.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox253.Value = "3º"
            '
            'TextBox213
            '
            Me.TextBox213.Name = "TextBox213"
            Me.TextBox213.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5200016498565674R), Telerik.Reporting.Drawing.Unit.Cm(0.69999986886978149R))
            Me.TextBox213.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox213.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox213.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox213.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox213.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox213.Style.Color = System.Drawing.Color.Navy
            Me.TextBox213.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox213.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox213.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox213.Value = "=Fields.Disciplina5"
            '
            'TextBox235
            '
            Me.TextBox235.Name = "TextBox235"
            Me.TextBox235.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42), Telerik.Reporting.Drawing.Unit.Cm(0.5))
            Me.TextBox235.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox235.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox235.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox235.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox235.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox235.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox235.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
            Me.TextBox235.Style.Color = System.Drawing.Color.Navy
            Me.TextBox235.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox235.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox235.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox235.Value = "C"
            '
            'TextBox217
            '
            Me.TextBox217.Name = "TextBox217"
            Me.TextBox217.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.5))
            Me.TextBox217.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox217.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox217.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox217.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox217.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox217.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
            Me.TextBox217.Style.Color = System.Drawing.Color.Navy
            Me.TextBox217.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox217.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox217.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox217.Value = "P"
            '
            'TextBox238
            '
            Me.TextBox238.Name = "TextBox238"
            Me.TextBox238.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R))
            Me.TextBox238.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox238.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox238.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox238.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox238.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox238.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox238.Style.Color = System.Drawing.Color.Navy
            Me.TextBox238.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox238.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox238.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox238.Value = "1º"
            '
            'TextBox239
            '
            Me.TextBox239.Name = "TextBox239"
            Me.TextBox239.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.5))
            Me.TextBox239.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox239.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox239.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox239.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox239.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox239.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox239.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
            Me.TextBox239.Style.Color = System.Drawing.Color.Navy
            Me.TextBox239.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox239.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox239.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox239.Value = "C"
            '
            'TextBox210
            '
            Me.TextBox210.Name = "TextBox210"
            Me.TextBox210.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.5))
            Me.TextBox210.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox210.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox210.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox210.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox210.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox210.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
            Me.TextBox210.Style.Color = System.Drawing.Color.Navy
            Me.TextBox210.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox210.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox210.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox210.Value = "P"
            '
            'TextBox246
            '
            Me.TextBox246.Name = "TextBox246"
            Me.TextBox246.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8402005434036255R), Telerik.Reporting.Drawing.Unit.Cm(0.29979985952377319R))
            Me.TextBox246.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox246.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox246.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox246.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox246.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox246.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox246.Style.Color = System.Drawing.Color.Navy
            Me.TextBox246.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox246.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox246.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox246.Value = "2º"
            '
            'TextBox241
            '
            Me.TextBox241.Name = "TextBox241"
            Me.TextBox241.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42), Telerik.Reporting.Drawing.Unit.Cm(0.5))
            Me.TextBox241.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox241.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox241.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox241.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox241.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox241.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox241.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
            Me.TextBox241.Style.Color = System.Drawing.Color.Navy
            Me.TextBox241.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox241.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox241.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox241.Value = "C"
            '
            'TextBox209
            '
            Me.TextBox209.Name = "TextBox209"
            Me.TextBox209.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.50000011920928955R))
            Me.TextBox209.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox209.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox209.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox209.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox209.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox209.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
            Me.TextBox209.Style.Color = System.Drawing.Color.Navy
            Me.TextBox209.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox209.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox209.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox209.Value = "P"
            '
            'TextBox251
            '
            Me.TextBox251.Name = "TextBox251"
            Me.TextBox251.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8400000333786011R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R))
            Me.TextBox251.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox251.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox251.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox251.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox251.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox251.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox251.Style.Color = System.Drawing.Color.Navy
            Me.TextBox251.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox251.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox251.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox251.Value = "3º"
            '
            'TextBox237
            '
            Me.TextBox237.Name = "TextBox237"
            Me.TextBox237.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.69999980926513672R))
            Me.TextBox237.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox237.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox237.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox237.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox237.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox237.Style.Color = System.Drawing.Color.Navy
            Me.TextBox237.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox237.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox237.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox237.Value = "=Fields.Disciplina6"
            '
            'TextBox242
            '
            Me.TextBox242.Name = "TextBox242"
            Me.TextBox242.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.5))
            Me.TextBox242.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox242.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox242.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox242.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox242.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox242.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox242.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
            Me.TextBox242.Style.Color = System.Drawing.Color.Navy
            Me.TextBox242.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox242.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox242.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox242.Value = "C"
            '
            'TextBox205
            '
            Me.TextBox205.Name = "TextBox205"
            Me.TextBox205.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.5))
            Me.TextBox205.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox205.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox205.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox205.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox205.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox205.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
            Me.TextBox205.Style.Color = System.Drawing.Color.Navy
            Me.TextBox205.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox205.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox205.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox205.Value = "P"
            '
            'TextBox249
            '
            Me.TextBox249.Name = "TextBox249"
            Me.TextBox249.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R))
            Me.TextBox249.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox249.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox249.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox249.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox249.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox249.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox249.Style.Color = System.Drawing.Color.Navy
            Me.TextBox249.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox249.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox249.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox249.Value = "1º"
            '
            'TextBox243
            '
            Me.TextBox243.Name = "TextBox243"
            Me.TextBox243.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.5))
            Me.TextBox243.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox243.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox243.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox243.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox243.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox243.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox243.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
            Me.TextBox243.Style.Color = System.Drawing.Color.Navy
            Me.TextBox243.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox243.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox243.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox243.Value = "C"
            '
            'TextBox202
            '
            Me.TextBox202.Name = "TextBox202"
            Me.TextBox202.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.50000011920928955R))
            Me.TextBox202.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox202.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox202.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox202.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox202.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox202.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
            Me.TextBox202.Style.Color = System.Drawing.Color.Navy
            Me.TextBox202.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox202.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox202.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox202.Value = "P"
            '
            'TextBox255
            '
            Me.TextBox255.Name = "TextBox255"
            Me.TextBox255.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8402005434036255R), Telerik.Reporting.Drawing.Unit.Cm(0.29979985952377319R))
            Me.TextBox255.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox255.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox255.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox255.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox255.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox255.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox255.Style.Color = System.Drawing.Color.Navy
            Me.TextBox255.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox255.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox255.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox255.Value = "2º"
            '
            'TextBox245
            '
            Me.TextBox245.Name = "TextBox245"
            Me.TextBox245.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.5))
            Me.TextBox245.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox245.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox245.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox245.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox245.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox245.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox245.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
            Me.TextBox245.Style.Color = System.Drawing.Color.Navy
            Me.TextBox245.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox245.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox245.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox245.Value = "C"
            '
            'TextBox201
            '
            Me.TextBox201.Name = "TextBox201"
            Me.TextBox201.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.5))
            Me.TextBox201.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox201.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox201.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox201.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox201.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox201.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
            Me.TextBox201.Style.Color = System.Drawing.Color.Navy
            Me.TextBox201.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox201.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox201.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox201.Value = "P"
            '
            'TextBox250
            '
            Me.TextBox250.Name = "TextBox250"
            Me.TextBox250.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
            Me.TextBox250.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox250.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox250.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox250.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox250.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox250.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox250.Style.Color = System.Drawing.Color.Navy
            Me.TextBox250.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox250.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox250.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox250.Value = "3º"
            '
            'TextBox258
            '
            Me.TextBox258.Name = "TextBox258"
            Me.TextBox258.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.69999986886978149R))
            Me.TextBox258.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox258.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox258.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox258.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox258.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox258.Style.Color = System.Drawing.Color.Navy
            Me.TextBox258.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox258.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox258.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox258.Value = "=Fields.Disciplina7"
            '
            'TextBox181
            '
            Me.TextBox181.Name = "TextBox181"
            Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000022530555725R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox181.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox181.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox181.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox181.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox181.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox181.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox181.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
            Me.TextBox181.Style.Color = System.Drawing.Color.Navy
            Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox181.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox181.Value = "C"
            '
            'TextBox197
            '
            Me.TextBox197.Name = "TextBox197"
            Me.TextBox197.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.5))
            Me.TextBox197.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox197.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox197.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox197.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox197.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox197.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
            Me.TextBox197.Style.Color = System.Drawing.Color.Navy
            Me.TextBox197.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox197.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox197.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox197.Value = "P"
            '
            'TextBox178
            '
            Me.TextBox178.Name = "TextBox178"
            Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
            Me.TextBox178.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox178.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox178.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox178.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox178.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox178.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox178.Style.Color = System.Drawing.Color.Navy
            Me.TextBox178.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox178.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox178.Value = "1º"
            '
            'TextBox185
            '
            Me.TextBox185.Name = "TextBox185"
            Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000022530555725R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox185.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox185.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox185.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox185.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox185.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox185.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox185.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
            Me.TextBox185.Style.Color = System.Drawing.Color.Navy
            Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox185.Value = "C"
            '
            'TextBox194
            '
            Me.TextBox194.Name = "TextBox194"
            Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.5))
            Me.TextBox194.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox194.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox194.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox194.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox194.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox194.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
            Me.TextBox194.Style.Color = System.Drawing.Color.Navy
            Me.TextBox194.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox194.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox194.Value = "P"
            '
            'TextBox177
            '
            Me.TextBox177.Name = "TextBox177"
            Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8400003910064697R), Telerik.Reporting.Drawing.Unit.Cm(0.30000013113021851R))
            Me.TextBox177.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox177.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox177.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox177.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox177.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox177.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox177.Style.Color = System.Drawing.Color.Navy
            Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox177.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox177.Value = "2º"
            '
            'TextBox186
            '
            Me.TextBox186.Name = "TextBox186"
            Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000022530555725R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox186.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox186.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox186.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox186.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox186.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox186.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox186.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
            Me.TextBox186.Style.Color = System.Drawing.Color.Navy
            Me.TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox186.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox186.Value = "C"
            '
            'TextBox193
            '
            Me.TextBox193.Name = "TextBox193"
            Me.TextBox193.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
            Me.TextBox193.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox193.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox193.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox193.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox193.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox193.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
            Me.TextBox193.Style.Color = System.Drawing.Color.Navy
            Me.TextBox193.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox193.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox193.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox193.Value = "P"
            '
            'TextBox165
            '
            Me.TextBox165.Name = "TextBox165"
            Me.TextBox165.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.840000569820404R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R))
            Me.TextBox165.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox165.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox165.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox165.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox165.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox165.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox165.Style.Color = System.Drawing.Color.Navy
            Me.TextBox165.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
            Me.TextBox165.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox165.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox165.Value = "3º"
        End Sub
    End Class
End Namespace
