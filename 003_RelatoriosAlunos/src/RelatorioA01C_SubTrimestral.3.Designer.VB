Namespace Relatorios.Alunos
Partial Class RelatorioA01C_SubTrimestral
    Inherits Telerik.Reporting.Report


    Private Sub InitializeComponentPart2()
        '
        'TextBox763
        '
        Me.TextBox763.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox763.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox763.Style.Color = System.Drawing.Color.Navy
        Me.TextBox763.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox763.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox763.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox763.Value = "3ºT"
        '
        'TextBox764
        '
        Me.TextBox764.Name = "TextBox764"
        Me.TextBox764.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox764.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox764.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox764.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox764.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox764.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox764.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox764.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox764.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox764.Style.Color = System.Drawing.Color.Navy
        Me.TextBox764.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox764.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox764.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox764.Value = "C"
        '
        'TextBox765
        '
        Me.TextBox765.Name = "TextBox765"
        Me.TextBox765.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox765.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox765.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox765.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox765.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox765.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox765.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox765.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox765.Style.Color = System.Drawing.Color.Navy
        Me.TextBox765.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox765.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox765.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox765.Value = "P"
        '
        'TextBox766
        '
        Me.TextBox766.Name = "TextBox766"
        Me.TextBox766.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8400005102157593R), Telerik.Reporting.Drawing.Unit.Cm(0.3002002537250519R))
        Me.TextBox766.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox766.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox766.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox766.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox766.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox766.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox766.Style.Color = System.Drawing.Color.Navy
        Me.TextBox766.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox766.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox766.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox766.Value = "4ºT"
        '
        'TextBox767
        '
        Me.TextBox767.Name = "TextBox767"
        Me.TextBox767.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3600008487701416R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox767.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox767.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox767.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox767.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox767.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox767.Style.Color = System.Drawing.Color.Navy
        Me.TextBox767.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox767.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox767.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox767.Value = "=Fields.Disciplina8"
        '
        'TextBox768
        '
        Me.TextBox768.Name = "TextBox768"
        Me.TextBox768.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox768.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox768.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox768.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox768.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox768.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox768.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox768.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox768.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox768.Style.Color = System.Drawing.Color.Navy
        Me.TextBox768.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox768.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox768.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox768.Value = "C"
        '
        'TextBox769
        '
        Me.TextBox769.Name = "TextBox769"
        Me.TextBox769.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox769.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox769.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox769.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox769.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox769.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox769.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox769.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox769.Style.Color = System.Drawing.Color.Navy
        Me.TextBox769.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox769.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox769.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox769.Value = "P"
        '
        'TextBox770
        '
        Me.TextBox770.Name = "TextBox770"
        Me.TextBox770.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R))
        Me.TextBox770.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox770.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox770.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox770.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox770.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox770.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox770.Style.Color = System.Drawing.Color.Navy
        Me.TextBox770.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox770.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox770.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox770.Value = "1ºT"
        '
        'TextBox771
        '
        Me.TextBox771.Name = "TextBox771"
        Me.TextBox771.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999977827072144R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox771.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox771.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox771.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox771.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox771.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox771.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox771.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox771.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox771.Style.Color = System.Drawing.Color.Navy
        Me.TextBox771.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox771.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox771.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox771.Value = "C"
        '
        'TextBox772
        '
        Me.TextBox772.Name = "TextBox772"
        Me.TextBox772.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox772.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox772.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox772.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox772.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox772.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox772.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox772.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox772.Style.Color = System.Drawing.Color.Navy
        Me.TextBox772.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox772.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox772.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox772.Value = "P"
        '
        'TextBox773
        '
        Me.TextBox773.Name = "TextBox773"
        Me.TextBox773.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8400000929832458R), Telerik.Reporting.Drawing.Unit.Cm(0.3002002537250519R))
        Me.TextBox773.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox773.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox773.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox773.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox773.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox773.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox773.Style.Color = System.Drawing.Color.Navy
        Me.TextBox773.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox773.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox773.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox773.Value = "2ºT"
        '
        'TextBox774
        '
        Me.TextBox774.Name = "TextBox774"
        Me.TextBox774.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox774.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox774.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox774.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox774.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox774.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox774.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox774.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox774.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox774.Style.Color = System.Drawing.Color.Navy
        Me.TextBox774.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox774.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox774.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox774.Value = "C"
        '
        'TextBox775
        '
        Me.TextBox775.Name = "TextBox775"
        Me.TextBox775.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999977827072144R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox775.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox775.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox775.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox775.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox775.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox775.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox775.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox775.Style.Color = System.Drawing.Color.Navy
        Me.TextBox775.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox775.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox775.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox775.Value = "P"
        '
        'TextBox776
        '
        Me.TextBox776.Name = "TextBox776"
        Me.TextBox776.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R))
        Me.TextBox776.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox776.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox776.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox776.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox776.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox776.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox776.Style.Color = System.Drawing.Color.Navy
        Me.TextBox776.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox776.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox776.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox776.Value = "3ºT"
        '
        'TextBox777
        '
        Me.TextBox777.Name = "TextBox777"
        Me.TextBox777.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999977827072144R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox777.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox777.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox777.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox777.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox777.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox777.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox777.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox777.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox777.Style.Color = System.Drawing.Color.Navy
        Me.TextBox777.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox777.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox777.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox777.Value = "C"
        '
        'TextBox778
        '
        Me.TextBox778.Name = "TextBox778"
        Me.TextBox778.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999977827072144R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox778.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox778.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox778.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox778.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox778.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox778.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox778.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox778.Style.Color = System.Drawing.Color.Navy
        Me.TextBox778.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox778.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox778.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox778.Value = "P"
        '
        'TextBox779
        '
        Me.TextBox779.Name = "TextBox779"
        Me.TextBox779.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8399997353553772R), Telerik.Reporting.Drawing.Unit.Cm(0.3002002537250519R))
        Me.TextBox779.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox779.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox779.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox779.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox779.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox779.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox779.Style.Color = System.Drawing.Color.Navy
        Me.TextBox779.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox779.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox779.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox779.Value = "4ºT"
        '
        'TextBox780
        '
        Me.TextBox780.Name = "TextBox780"
        Me.TextBox780.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.359998941421509R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox780.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox780.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox780.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox780.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox780.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox780.Style.Color = System.Drawing.Color.Navy
        Me.TextBox780.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox780.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox780.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox780.Value = "=Fields.Disciplina9"
        '
        'TextBox781
        '
        Me.TextBox781.Name = "TextBox781"
        Me.TextBox781.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999977827072144R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox781.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox781.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox781.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox781.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox781.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox781.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox781.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox781.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox781.Style.Color = System.Drawing.Color.Navy
        Me.TextBox781.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox781.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox781.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox781.Value = "C"
        '
        'TextBox782
        '
        Me.TextBox782.Name = "TextBox782"
        Me.TextBox782.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999977827072144R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox782.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox782.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox782.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox782.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox782.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox782.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox782.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox782.Style.Color = System.Drawing.Color.Navy
        Me.TextBox782.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox782.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox782.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox782.Value = "P"
        '
        'TextBox783
        '
        Me.TextBox783.Name = "TextBox783"
        Me.TextBox783.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R))
        Me.TextBox783.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox783.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox783.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox783.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox783.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox783.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox783.Style.Color = System.Drawing.Color.Navy
        Me.TextBox783.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox783.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox783.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox783.Value = "1ºT"
        '
        'TextBox784
        '
        Me.TextBox784.Name = "TextBox784"
        Me.TextBox784.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999977827072144R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox784.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox784.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox784.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox784.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox784.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox784.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox784.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox784.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox784.Style.Color = System.Drawing.Color.Navy
        Me.TextBox784.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox784.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox784.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox784.Value = "C"
        '
        'TextBox785
        '
        Me.TextBox785.Name = "TextBox785"
        Me.TextBox785.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4200001657009125R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox785.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox785.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox785.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox785.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox785.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox785.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox785.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox785.Style.Color = System.Drawing.Color.Navy
        Me.TextBox785.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox785.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox785.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox785.Value = "P"
        '
        'TextBox786
        '
        Me.TextBox786.Name = "TextBox786"
        Me.TextBox786.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8400000333786011R), Telerik.Reporting.Drawing.Unit.Cm(0.3002002537250519R))
        Me.TextBox786.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox786.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox786.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox786.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox786.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox786.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox786.Style.Color = System.Drawing.Color.Navy
        Me.TextBox786.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox786.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox786.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox786.Value = "2ºT"
        '
        'TextBox787
        '
        Me.TextBox787.Name = "TextBox787"
        Me.TextBox787.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4199999272823334R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox787.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox787.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox787.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox787.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox787.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox787.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox787.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox787.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox787.Style.Color = System.Drawing.Color.Navy
        Me.TextBox787.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox787.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox787.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox787.Value = "C"
        '
        'TextBox788
        '
        Me.TextBox788.Name = "TextBox788"
        Me.TextBox788.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4200001657009125R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox788.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox788.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox788.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox788.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox788.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox788.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox788.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox788.Style.Color = System.Drawing.Color.Navy
        Me.TextBox788.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox788.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox788.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox788.Value = "P"
        '
        'TextBox789
        '
        Me.TextBox789.Name = "TextBox789"
        Me.TextBox789.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox789.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox789.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox789.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox789.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox789.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox789.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox789.Style.Color = System.Drawing.Color.Navy
        Me.TextBox789.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox789.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox789.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox789.Value = "3ºT"
        '
        'TextBox790
        '
        Me.TextBox790.Name = "TextBox790"
        Me.TextBox790.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4200001657009125R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox790.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox790.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox790.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox790.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox790.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox790.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox790.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox790.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox790.Style.Color = System.Drawing.Color.Navy
        Me.TextBox790.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox790.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox790.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox790.Value = "C"
        '
        'TextBox791
        '
        Me.TextBox791.Name = "TextBox791"
        Me.TextBox791.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4200001657009125R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox791.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox791.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox791.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox791.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox791.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox791.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox791.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox791.Style.Color = System.Drawing.Color.Navy
        Me.TextBox791.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox791.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox791.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox791.Value = "P"
        '
        'TextBox792
        '
        Me.TextBox792.Name = "TextBox792"
        Me.TextBox792.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8400003910064697R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001311302185R))
        Me.TextBox792.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox792.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox792.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox792.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox792.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox792.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox792.Style.Color = System.Drawing.Color.Navy
        Me.TextBox792.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox792.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox792.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox792.Value = "4ºT"
        '
        'TextBox793
        '
        Me.TextBox793.Name = "TextBox793"
        Me.TextBox793.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.359997272491455R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox793.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox793.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox793.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox793.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox793.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox793.Style.Color = System.Drawing.Color.Navy
        Me.TextBox793.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox793.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox793.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox793.Value = "=Fields.Disciplina10"
        '
        'TextBox794
        '
        Me.TextBox794.Name = "TextBox794"
        Me.TextBox794.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4199999272823334R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox794.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox794.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox794.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox794.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox794.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox794.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox794.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox794.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox794.Style.Color = System.Drawing.Color.Navy
        Me.TextBox794.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox794.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox794.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox794.Value = "C"
        '
        'TextBox795
        '
        Me.TextBox795.Name = "TextBox795"
        Me.TextBox795.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4200001657009125R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox795.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox795.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox795.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox795.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox795.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox795.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox795.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox795.Style.Color = System.Drawing.Color.Navy
        Me.TextBox795.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox795.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox795.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox795.Value = "P"
        '
        'TextBox796
        '
        Me.TextBox796.Name = "TextBox796"
        Me.TextBox796.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox796.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox796.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox796.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox796.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox796.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox796.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox796.Style.Color = System.Drawing.Color.Navy
        Me.TextBox796.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox796.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox796.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle

    End Sub

End Class
End Namespace
