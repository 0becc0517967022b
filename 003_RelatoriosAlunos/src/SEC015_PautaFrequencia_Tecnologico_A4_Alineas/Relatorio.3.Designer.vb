Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart3()
        '
        'TextBox648
        '
        Me.TextBox648.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000015258789062R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox648.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox648.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox648.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox648.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox648.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox648.Style.Color = System.Drawing.Color.Navy
        Me.TextBox648.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox648.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox648.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox648.Value = "= Fields.TipoFormacao5"
        '
        'TextBox649
        '
        Me.TextBox649.Name = "TextBox649"
        Me.TextBox649.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox649.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox649.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox649.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox649.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox649.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox649.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox649.Style.Color = System.Drawing.Color.Navy
        Me.TextBox649.Style.Font.Name = "Arial"
        Me.TextBox649.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox649.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox649.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox649.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox649.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox649.Value = "FJ"
        '
        'TextBox650
        '
        Me.TextBox650.Name = "TextBox650"
        Me.TextBox650.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox650.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox650.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox650.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox650.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox650.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox650.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox650.Style.Color = System.Drawing.Color.Navy
        Me.TextBox650.Style.Font.Name = "Arial"
        Me.TextBox650.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox650.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox650.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox650.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox650.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox650.Value = "FI"
        '
        'TextBox651
        '
        Me.TextBox651.Name = "TextBox651"
        Me.TextBox651.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox651.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox651.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox651.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox651.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox651.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox651.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox651.Style.Color = System.Drawing.Color.Navy
        Me.TextBox651.Style.Font.Name = "Arial"
        Me.TextBox651.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox651.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox651.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox651.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox651.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox651.Value = "CF"
        '
        'TextBox652
        '
        Me.TextBox652.Name = "TextBox652"
        Me.TextBox652.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox652.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox652.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox652.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox652.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox652.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox652.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox652.Style.Color = System.Drawing.Color.Navy
        Me.TextBox652.Style.Font.Name = "Arial"
        Me.TextBox652.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox652.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox652.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox652.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox652.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox652.Value = "CI"
        '
        'TextBox653
        '
        Me.TextBox653.Name = "TextBox653"
        Me.TextBox653.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox653.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox653.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox653.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox653.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox653.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox653.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox653.Style.Color = System.Drawing.Color.Navy
        Me.TextBox653.Style.Font.Name = "Arial"
        Me.TextBox653.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox653.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox653.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox653.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox653.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox653.Value = "AV"
        '
        'TextBox654
        '
        Me.TextBox654.Name = "TextBox654"
        Me.TextBox654.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox654.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox654.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox654.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox654.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox654.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox654.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox654.Style.Color = System.Drawing.Color.Navy
        Me.TextBox654.Style.Font.Name = "Arial"
        Me.TextBox654.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox654.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox654.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox654.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox654.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox654.Value = "AL"
        '
        'TextBox655
        '
        Me.TextBox655.Name = "TextBox655"
        Me.TextBox655.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox655.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox655.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox655.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox655.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox655.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox655.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox655.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox655.Style.Color = System.Drawing.Color.Navy
        Me.TextBox655.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox655.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox655.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox655.Value = "= Fields.Disc6"
        '
        'TextBox656
        '
        Me.TextBox656.Name = "TextBox656"
        Me.TextBox656.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox656.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox656.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox656.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox656.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox656.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox656.Style.Color = System.Drawing.Color.Navy
        Me.TextBox656.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox656.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox656.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox656.Value = "= Fields.TipoFormacao6"
        '
        'TextBox657
        '
        Me.TextBox657.Name = "TextBox657"
        Me.TextBox657.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox657.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox657.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox657.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox657.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox657.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox657.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox657.Style.Color = System.Drawing.Color.Navy
        Me.TextBox657.Style.Font.Name = "Arial"
        Me.TextBox657.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox657.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox657.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox657.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox657.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox657.Value = "FJ"
        '
        'TextBox658
        '
        Me.TextBox658.Name = "TextBox658"
        Me.TextBox658.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox658.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox658.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox658.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox658.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox658.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox658.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox658.Style.Color = System.Drawing.Color.Navy
        Me.TextBox658.Style.Font.Name = "Arial"
        Me.TextBox658.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox658.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox658.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox658.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox658.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox658.Value = "FI"
        '
        'TextBox659
        '
        Me.TextBox659.Name = "TextBox659"
        Me.TextBox659.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox659.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox659.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox659.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox659.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox659.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox659.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox659.Style.Color = System.Drawing.Color.Navy
        Me.TextBox659.Style.Font.Name = "Arial"
        Me.TextBox659.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox659.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox659.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox659.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox659.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox659.Value = "CF"
        '
        'TextBox660
        '
        Me.TextBox660.Name = "TextBox660"
        Me.TextBox660.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox660.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox660.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox660.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox660.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox660.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox660.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox660.Style.Color = System.Drawing.Color.Navy
        Me.TextBox660.Style.Font.Name = "Arial"
        Me.TextBox660.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox660.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox660.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox660.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox660.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox660.Value = "CI"
        '
        'TextBox661
        '
        Me.TextBox661.Name = "TextBox661"
        Me.TextBox661.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox661.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox661.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox661.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox661.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox661.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox661.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox661.Style.Color = System.Drawing.Color.Navy
        Me.TextBox661.Style.Font.Name = "Arial"
        Me.TextBox661.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox661.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox661.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox661.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox661.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox661.Value = "AV"
        '
        'TextBox662
        '
        Me.TextBox662.Name = "TextBox662"
        Me.TextBox662.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox662.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox662.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox662.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox662.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox662.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox662.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox662.Style.Color = System.Drawing.Color.Navy
        Me.TextBox662.Style.Font.Name = "Arial"
        Me.TextBox662.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox662.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox662.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox662.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox662.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox662.Value = "AL"
        '
        'TextBox663
        '
        Me.TextBox663.Name = "TextBox663"
        Me.TextBox663.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999993801116943R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox663.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox663.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox663.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox663.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox663.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox663.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox663.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox663.Style.Color = System.Drawing.Color.Navy
        Me.TextBox663.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox663.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox663.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox663.Value = "= Fields.Disc7"
        '
        'TextBox664
        '
        Me.TextBox664.Name = "TextBox664"
        Me.TextBox664.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox664.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox664.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox664.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox664.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox664.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox664.Style.Color = System.Drawing.Color.Navy
        Me.TextBox664.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox664.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox664.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox664.Value = "= Fields.TipoFormacao7"
        '
        'TextBox665
        '
        Me.TextBox665.Angle = 270.0R
        Me.TextBox665.Name = "TextBox665"
        Me.TextBox665.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox665.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox665.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox665.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox665.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox665.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox665.Style.Color = System.Drawing.Color.Navy
        Me.TextBox665.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox665.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox665.Value = "= Fields.TxtProva"
        '
        'TextBox666
        '
        Me.TextBox666.Name = "TextBox666"
        Me.TextBox666.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox666.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox666.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox666.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox666.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox666.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox666.Style.Color = System.Drawing.Color.Navy
        Me.TextBox666.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox666.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox666.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox666.Value = "Averbamentos"
        '
        'TextBox667
        '
        Me.TextBox667.Name = "TextBox667"
        Me.TextBox667.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8587501049041748R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox667.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox667.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox667.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox667.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox667.Style.Color = System.Drawing.Color.Navy
        Me.TextBox667.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox667.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox667.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox667.Value = "Nº" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Proc."
        '
        'TextBox178
        '
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox178.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox178.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox178.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox178.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox178.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox178.Style.Color = System.Drawing.Color.Navy
        Me.TextBox178.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox178.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.Value = "Nº Matric."
        '
        'TextBox179
        '
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.522086143493652R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox179.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox179.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox179.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox179.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox179.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox179.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox179.Style.Color = System.Drawing.Color.Navy
        Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.Value = "Nome"
        '
        'TextBox180
        '
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox180.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox180.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox180.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox180.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox180.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox180.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox180.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox180.Style.Color = System.Drawing.Color.Navy
        Me.TextBox180.Style.Font.Name = "Arial"
        Me.TextBox180.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox180.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox180.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox180.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox180.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox180.Value = "FJ"
        '
        'TextBox181
        '
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox181.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox181.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox181.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox181.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox181.Style.Color = System.Drawing.Color.Navy
        Me.TextBox181.Style.Font.Name = "Arial"
        Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox181.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox181.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox181.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox181.Value = "FI"
        '
        'TextBox182
        '
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox182.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox182.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox182.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox182.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox182.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox182.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox182.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox182.Style.Color = System.Drawing.Color.Navy
        Me.TextBox182.Style.Font.Name = "Arial"
        Me.TextBox182.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox182.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox182.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox182.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox182.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox182.Value = "CF"
        '
        'TextBox183
        '
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox183.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox183.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox183.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox183.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox183.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox183.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox183.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox183.Style.Color = System.Drawing.Color.Navy
        Me.TextBox183.Style.Font.Name = "Arial"
        Me.TextBox183.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox183.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox183.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox183.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox183.Value = "CI"
        '
        'TextBox184
        '
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox184.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox184.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox184.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox184.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox184.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox184.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox184.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox184.Style.Color = System.Drawing.Color.Navy
        Me.TextBox184.Style.Font.Name = "Arial"
        Me.TextBox184.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox184.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox184.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox184.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox184.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox184.Value = "AV"
        '
        'TextBox136
        '
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox136.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox136.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox136.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox136.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox136.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox136.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox136.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox136.Style.Color = System.Drawing.Color.Navy
        Me.TextBox136.Style.Font.Name = "Arial"
        Me.TextBox136.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox136.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox136.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox136.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox136.Value = "AL"
        '
        'TextBox185
        '
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox185.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox185.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox185.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox185.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox185.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox185.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.Color = System.Drawing.Color.Navy
        Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox185.Value = "= Fields.Disc1"
        '
        'TextBox186
        '
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox186.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox186.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox186.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox186.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox186.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox186.Style.Color = System.Drawing.Color.Navy
        Me.TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox186.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox186.Value = "= Fields.TipoFormacao1"
        '
        'TextBox230
        '
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox230.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox230.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox230.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox230.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox230.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox230.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox230.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox230.Style.Color = System.Drawing.Color.Navy
        Me.TextBox230.Style.Font.Name = "Arial"
        Me.TextBox230.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox230.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox230.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox230.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox230.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox230.Value = "FJ"
        '
        'TextBox234
        '
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox234.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox234.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox234.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox234.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox234.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox234.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox234.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox234.Style.Color = System.Drawing.Color.Navy
        Me.TextBox234.Style.Font.Name = "Arial"
        Me.TextBox234.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox234.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox234.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox234.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox234.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox234.Value = "FI"
        '
        'TextBox242
        '
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox242.Style.BackgroundColor = System.Drawing.Color.Silver
    End Sub
End Class
End Namespace
