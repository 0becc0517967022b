Namespace Relatorios.Alunos
Partial Public Class RelatorioA01C_SubTrimestral
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart5()
        '
        'TextBox651
        '
        Me.TextBox651.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox651.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox651.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox651.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox651.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox651.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox651.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox651.Style.Color = System.Drawing.Color.Navy
        Me.TextBox651.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox651.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox651.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox651.Value = "P"
        '
        'TextBox652
        '
        Me.TextBox652.Name = "TextBox652"
        Me.TextBox652.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.83979845046997070R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R))
        Me.TextBox652.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox652.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox652.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox652.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox652.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox652.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox652.Style.Color = System.Drawing.Color.Navy
        Me.TextBox652.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox652.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox652.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox652.Value = "1ºT"
        '
        'TextBox653
        '
        Me.TextBox653.Name = "TextBox653"
        Me.TextBox653.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999977827072143R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox653.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox653.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox653.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox653.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox653.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox653.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox653.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox653.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox653.Style.Color = System.Drawing.Color.Navy
        Me.TextBox653.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox653.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox653.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox653.Value = "C"
        '
        'TextBox654
        '
        Me.TextBox654.Name = "TextBox654"
        Me.TextBox654.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000016570091248R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox654.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox654.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox654.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox654.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox654.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox654.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox654.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox654.Style.Color = System.Drawing.Color.Navy
        Me.TextBox654.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox654.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox654.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox654.Value = "P"
        '
        'TextBox655
        '
        Me.TextBox655.Name = "TextBox655"
        Me.TextBox655.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84000003337860107R), Telerik.Reporting.Drawing.Unit.Cm(0.30020025372505188R))
        Me.TextBox655.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox655.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox655.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox655.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox655.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox655.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox655.Style.Color = System.Drawing.Color.Navy
        Me.TextBox655.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox655.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox655.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox655.Value = "2ºT"
        '
        'TextBox657
        '
        Me.TextBox657.Name = "TextBox657"
        Me.TextBox657.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999992728233337R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox657.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox657.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox657.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox657.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox657.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox657.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox657.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox657.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox657.Style.Color = System.Drawing.Color.Navy
        Me.TextBox657.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox657.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox657.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox657.Value = "C"
        '
        'TextBox658
        '
        Me.TextBox658.Name = "TextBox658"
        Me.TextBox658.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000016570091248R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox658.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox658.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox658.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox658.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox658.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox658.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox658.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox658.Style.Color = System.Drawing.Color.Navy
        Me.TextBox658.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox658.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox658.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox658.Value = "P"
        '
        'TextBox659
        '
        Me.TextBox659.Name = "TextBox659"
        Me.TextBox659.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84000033140182495R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox659.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox659.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox659.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox659.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox659.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox659.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox659.Style.Color = System.Drawing.Color.Navy
        Me.TextBox659.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox659.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox659.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox659.Value = "3ºT"
        '
        'TextBox660
        '
        Me.TextBox660.Name = "TextBox660"
        Me.TextBox660.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000016570091248R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox660.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox660.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox660.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox660.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox660.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox660.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox660.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox660.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox660.Style.Color = System.Drawing.Color.Navy
        Me.TextBox660.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox660.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox660.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox660.Value = "C"
        '
        'TextBox661
        '
        Me.TextBox661.Name = "TextBox661"
        Me.TextBox661.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000016570091248R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox661.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox661.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox661.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox661.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox661.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox661.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox661.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox661.Style.Color = System.Drawing.Color.Navy
        Me.TextBox661.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox661.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox661.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox661.Value = "P"
        '
        'TextBox662
        '
        Me.TextBox662.Name = "TextBox662"
        Me.TextBox662.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84000039100646973R), Telerik.Reporting.Drawing.Unit.Cm(0.30000013113021851R))
        Me.TextBox662.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox662.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox662.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox662.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox662.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox662.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox662.Style.Color = System.Drawing.Color.Navy
        Me.TextBox662.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox662.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox662.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox662.Value = "4ºT"
        '
        'TextBox656
        '
        Me.TextBox656.Name = "TextBox656"
        Me.TextBox656.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3599970340728759R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox656.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox656.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox656.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox656.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox656.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox656.Style.Color = System.Drawing.Color.Navy
        Me.TextBox656.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox656.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox656.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox656.Value = "=Fields.Disciplina4"
        '
        'TextBox664
        '
        Me.TextBox664.Name = "TextBox664"
        Me.TextBox664.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999992728233337R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox664.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox664.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox664.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox664.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox664.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox664.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox664.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox664.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox664.Style.Color = System.Drawing.Color.Navy
        Me.TextBox664.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox664.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox664.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox664.Value = "C"
        '
        'TextBox665
        '
        Me.TextBox665.Name = "TextBox665"
        Me.TextBox665.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000016570091248R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox665.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox665.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox665.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox665.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox665.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox665.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox665.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox665.Style.Color = System.Drawing.Color.Navy
        Me.TextBox665.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox665.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox665.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox665.Value = "P"
        '
        'TextBox666
        '
        Me.TextBox666.Name = "TextBox666"
        Me.TextBox666.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84000033140182495R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox666.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox666.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox666.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox666.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox666.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox666.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox666.Style.Color = System.Drawing.Color.Navy
        Me.TextBox666.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox666.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox666.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox666.Value = "1ºT"
        '
        'TextBox667
        '
        Me.TextBox667.Name = "TextBox667"
        Me.TextBox667.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999992728233337R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox667.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox667.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox667.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox667.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox667.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox667.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox667.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox667.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox667.Style.Color = System.Drawing.Color.Navy
        Me.TextBox667.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox667.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox667.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox667.Value = "C"
        '
        'TextBox668
        '
        Me.TextBox668.Name = "TextBox668"
        Me.TextBox668.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000016570091248R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox668.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox668.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox668.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox668.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox668.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox668.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox668.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox668.Style.Color = System.Drawing.Color.Navy
        Me.TextBox668.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox668.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox668.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox668.Value = "P"
        '
        'TextBox669
        '
        Me.TextBox669.Name = "TextBox669"
        Me.TextBox669.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84000039100646973R), Telerik.Reporting.Drawing.Unit.Cm(0.30000013113021851R))
        Me.TextBox669.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox669.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox669.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox669.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox669.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox669.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox669.Style.Color = System.Drawing.Color.Navy
        Me.TextBox669.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox669.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox669.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox669.Value = "2ºT"
        '
        'TextBox671
        '
        Me.TextBox671.Name = "TextBox671"
        Me.TextBox671.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999992728233337R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox671.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox671.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox671.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox671.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox671.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox671.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox671.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox671.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox671.Style.Color = System.Drawing.Color.Navy
        Me.TextBox671.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox671.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox671.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox671.Value = "C"
        '
        'TextBox672
        '
        Me.TextBox672.Name = "TextBox672"
        Me.TextBox672.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000016570091248R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox672.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox672.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox672.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox672.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox672.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox672.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox672.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox672.Style.Color = System.Drawing.Color.Navy
        Me.TextBox672.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox672.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox672.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox672.Value = "P"
        '
        'TextBox673
        '
        Me.TextBox673.Name = "TextBox673"
        Me.TextBox673.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.83999985456466675R), Telerik.Reporting.Drawing.Unit.Cm(0.30020034313201904R))
        Me.TextBox673.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox673.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox673.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox673.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox673.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox673.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox673.Style.Color = System.Drawing.Color.Navy
        Me.TextBox673.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox673.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox673.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox673.Value = "3ºT"
        '
        'TextBox674
        '
        Me.TextBox674.Name = "TextBox674"
        Me.TextBox674.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999992728233337R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox674.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox674.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox674.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox674.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox674.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox674.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox674.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox674.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox674.Style.Color = System.Drawing.Color.Navy
        Me.TextBox674.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox674.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox674.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox674.Value = "C"
        '
        'TextBox675
        '
        Me.TextBox675.Name = "TextBox675"
        Me.TextBox675.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000016570091248R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox675.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox675.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox675.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox675.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox675.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox675.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox675.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox675.Style.Color = System.Drawing.Color.Navy
        Me.TextBox675.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox675.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox675.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox675.Value = "P"
        '
        'TextBox676
        '
        Me.TextBox676.Name = "TextBox676"
        Me.TextBox676.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.83999991416931152R), Telerik.Reporting.Drawing.Unit.Cm(0.30020025372505188R))
        Me.TextBox676.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox676.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox676.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox676.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox676.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox676.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox676.Style.Color = System.Drawing.Color.Navy
        Me.TextBox676.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox676.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox676.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox676.Value = "4ºT"
        '
        'TextBox670
        '
        Me.TextBox670.Name = "TextBox670"
        Me.TextBox670.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3599970340728759R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox670.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox670.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox670.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox670.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox670.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox670.Style.Color = System.Drawing.Color.Navy
        Me.TextBox670.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox670.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox670.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox670.Value = "=Fields.Disciplina5"
        '
        'TextBox678
        '
        Me.TextBox678.Name = "TextBox678"
        Me.TextBox678.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999992728233337R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox678.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox678.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox678.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox678.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox678.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox678.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox678.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox678.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox678.Style.Color = System.Drawing.Color.Navy
        Me.TextBox678.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox678.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox678.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox678.Value = "C"
        '
        'TextBox679
        '
        Me.TextBox679.Name = "TextBox679"
        Me.TextBox679.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000016570091248R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox679.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox679.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox679.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox679.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox679.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox679.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox679.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox679.Style.Color = System.Drawing.Color.Navy
        Me.TextBox679.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox679.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox679.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox679.Value = "P"
        '
        'TextBox680
        '
        Me.TextBox680.Name = "TextBox680"
        Me.TextBox680.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.83999985456466675R), Telerik.Reporting.Drawing.Unit.Cm(0.30020034313201904R))
        Me.TextBox680.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox680.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox680.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox680.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox680.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox680.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox680.Style.Color = System.Drawing.Color.Navy
        Me.TextBox680.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox680.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox680.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox680.Value = "1ºT"
        '
        'TextBox681
        '
        Me.TextBox681.Name = "TextBox681"
        Me.TextBox681.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999992728233337R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox681.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox681.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox681.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox681.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox681.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox681.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox681.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox681.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox681.Style.Color = System.Drawing.Color.Navy
        Me.TextBox681.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox681.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox681.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox681.Value = "C"
        '
        'TextBox682
        '
        Me.TextBox682.Name = "TextBox682"
        Me.TextBox682.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000016570091248R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox682.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox682.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox682.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox682.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox682.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox682.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox682.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox682.Style.Color = System.Drawing.Color.Navy
        Me.TextBox682.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox682.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox682.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox682.Value = "P"
        '
        'TextBox683
        '
        Me.TextBox683.Name = "TextBox683"
        Me.TextBox683.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.83999991416931152R), Telerik.Reporting.Drawing.Unit.Cm(0.30020025372505188R))
        Me.TextBox683.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox683.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox683.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox683.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox683.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox683.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox683.Style.Color = System.Drawing.Color.Navy
        Me.TextBox683.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox683.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox683.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox683.Value = "2ºT"
        '
        'TextBox685
        '
        Me.TextBox685.Name = "TextBox685"
        Me.TextBox685.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999992728233337R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox685.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox685.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox685.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox685.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox685.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox685.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox685.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox685.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox685.Style.Color = System.Drawing.Color.Navy
        Me.TextBox685.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox685.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox685.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox685.Value = "C"
        '
        'TextBox686
        '
        Me.TextBox686.Name = "TextBox686"
        Me.TextBox686.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000016570091248R), Telerik.Reporting.Drawing.Unit.Cm(0.50040042400360107R))
        Me.TextBox686.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox686.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox686.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox686.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox686.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox686.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox686.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox686.Style.Color = System.Drawing.Color.Navy
        Me.TextBox686.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox686.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox686.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox686.Value = "P"
        '
        'TextBox687
        '
        Me.TextBox687.Name = "TextBox687"
        Me.TextBox687.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.83999985456466675R), Telerik.Reporting.Drawing.Unit.Cm(0.30020034313201904R))
        Me.TextBox687.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox687.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox687.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox687.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None

    End Sub
End Class
End Namespace
