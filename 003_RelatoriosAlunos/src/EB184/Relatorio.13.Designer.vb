Namespace Relatorios.Alunos.EB184
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart17()
        '
        'TextBox493
        '
        Me.TextBox493.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox493.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox493.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox493.Style.Color = System.Drawing.Color.Black
        Me.TextBox493.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox493.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox493.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox493.StyleName = ""
        Me.TextBox493.Value = " "
        '
        'TextBox494
        '
        Me.TextBox494.Name = "TextBox494"
        Me.TextBox494.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox494.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox494.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox494.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox494.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox494.Style.Color = System.Drawing.Color.Black
        Me.TextBox494.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox494.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox494.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox494.StyleName = ""
        Me.TextBox494.Value = " "
        '
        'TextBox495
        '
        Me.TextBox495.Name = "TextBox495"
        Me.TextBox495.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox495.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox495.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox495.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox495.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox495.Style.Color = System.Drawing.Color.Black
        Me.TextBox495.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox495.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox495.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox495.StyleName = ""
        Me.TextBox495.Value = " "
        '
        'TextBox496
        '
        Me.TextBox496.Name = "TextBox496"
        Me.TextBox496.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox496.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox496.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox496.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox496.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox496.Style.Color = System.Drawing.Color.Black
        Me.TextBox496.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox496.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox496.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox496.StyleName = ""
        Me.TextBox496.Value = " "
        '
        'TextBox497
        '
        Me.TextBox497.Name = "TextBox497"
        Me.TextBox497.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox497.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox497.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox497.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox497.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox497.Style.Color = System.Drawing.Color.Black
        Me.TextBox497.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox497.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox497.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox497.StyleName = ""
        Me.TextBox497.Value = " "
        '
        'TextBox498
        '
        Me.TextBox498.Name = "TextBox498"
        Me.TextBox498.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox498.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox498.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox498.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox498.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox498.Style.Color = System.Drawing.Color.Black
        Me.TextBox498.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox498.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox498.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox498.StyleName = ""
        Me.TextBox498.Value = " "
        '
        'TextBox499
        '
        Me.TextBox499.Name = "TextBox499"
        Me.TextBox499.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox499.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox499.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox499.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox499.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox499.Style.Color = System.Drawing.Color.Black
        Me.TextBox499.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox499.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox499.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox499.StyleName = ""
        Me.TextBox499.Value = " "
        '
        'TextBox500
        '
        Me.TextBox500.Name = "TextBox500"
        Me.TextBox500.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox500.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox500.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox500.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox500.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox500.Style.Color = System.Drawing.Color.Black
        Me.TextBox500.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox500.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox500.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox500.StyleName = ""
        Me.TextBox500.Value = " "
        '
        'TextBox501
        '
        Me.TextBox501.Name = "TextBox501"
        Me.TextBox501.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox501.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox501.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox501.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox501.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox501.Style.Color = System.Drawing.Color.Black
        Me.TextBox501.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox501.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox501.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox501.StyleName = ""
        Me.TextBox501.Value = " "
        '
        'TextBox502
        '
        Me.TextBox502.Name = "TextBox502"
        Me.TextBox502.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox502.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox502.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox502.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox502.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox502.Style.Color = System.Drawing.Color.Black
        Me.TextBox502.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox502.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox502.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox502.StyleName = ""
        Me.TextBox502.Value = " "
        '
        'TextBox504
        '
        Me.TextBox504.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4089577198028564R), Telerik.Reporting.Drawing.Unit.Cm(4.068482875823975R))
        Me.TextBox504.Name = "TextBox504"
        Me.TextBox504.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.478264093399048R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox504.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox504.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox504.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox504.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox504.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox504.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox504.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox504.Style.Color = System.Drawing.Color.White
        Me.TextBox504.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox504.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox504.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox504.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox504.StyleName = ""
        Me.TextBox504.Value = "Resultado final de ano / ciclo"
        '
        'TextBox505
        '
        Me.TextBox505.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.8960413932800293R), Telerik.Reporting.Drawing.Unit.Cm(4.068482875823975R))
        Me.TextBox505.Name = "TextBox505"
        Me.TextBox505.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.464320659637451R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox505.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox505.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox505.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox505.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox505.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox505.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox505.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox505.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox505.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox505.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox505.StyleName = ""
        Me.TextBox505.Value = " "
        '
        'TextBox506
        '
        Me.TextBox506.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.362082004547119R), Telerik.Reporting.Drawing.Unit.Cm(4.068482875823975R))
        Me.TextBox506.Name = "TextBox506"
        Me.TextBox506.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4922995567321777R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox506.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox506.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox506.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox506.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox506.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox506.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox506.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox506.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox506.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox506.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox506.StyleName = ""
        Me.TextBox506.Value = " "
        '
        'TextBox507
        '
        Me.TextBox507.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.854581832885742R), Telerik.Reporting.Drawing.Unit.Cm(4.068482875823975R))
        Me.TextBox507.Name = "TextBox507"
        Me.TextBox507.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4984943866729736R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox507.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox507.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox507.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox507.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox507.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox507.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox507.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox507.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox507.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox507.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox507.StyleName = ""
        Me.TextBox507.Value = " "
        '
        'TextBox508
        '
        Me.TextBox508.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.373541831970215R), Telerik.Reporting.Drawing.Unit.Cm(4.068482875823975R))
        Me.TextBox508.Name = "TextBox508"
        Me.TextBox508.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4863169193267822R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox508.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox508.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox508.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox508.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox508.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox508.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox508.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox508.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox508.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox508.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox508.StyleName = ""
        Me.TextBox508.Value = " "
        '
        'TextBox503
        '
        Me.TextBox503.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4078123569488525R), Telerik.Reporting.Drawing.Unit.Cm(1.5399599075317383R))
        Me.TextBox503.Name = "TextBox503"
        Me.TextBox503.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.478262424468994R), Telerik.Reporting.Drawing.Unit.Cm(1.7424960136413574R))
        Me.TextBox503.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox503.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox503.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox503.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox503.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox503.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox503.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox503.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox503.Style.Color = System.Drawing.Color.White
        Me.TextBox503.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox503.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox503.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox503.Style.Visible = True
        Me.TextBox503.StyleName = ""
        Me.TextBox503.Value = "DISCIPLINAS"
        '
        'Panel45
        '
        Me.Panel45.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox441, Me.TextBox442, Me.TextBox443, Me.TextBox444, Me.TextBox445, Me.TextBox446, Me.TextBox447, Me.Panel46})
        Me.Panel45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.906353950500488R), Telerik.Reporting.Drawing.Unit.Cm(1.5399599075317383R))
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.501302719116211R), Telerik.Reporting.Drawing.Unit.Cm(1.7426961660385132R))
        Me.Panel45.StyleName = ""
        '
        'TextBox441
        '
        Me.TextBox441.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010039222979685292R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox441.Name = "TextBox441"
        Me.TextBox441.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox441.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox441.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox441.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox441.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox441.Style.Color = System.Drawing.Color.White
        Me.TextBox441.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox441.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox441.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox441.Value = "1ºP"
        '
        'TextBox442
        '
        Me.TextBox442.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.500300943851471R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox442.Name = "TextBox442"
        Me.TextBox442.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox442.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox442.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox442.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox442.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox442.Style.Color = System.Drawing.Color.White
        Me.TextBox442.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox442.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox442.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox442.Value = "2ºP"
        '
        'TextBox443
        '
        Me.TextBox443.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.000501275062561R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox443.Name = "TextBox443"
        Me.TextBox443.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox443.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox443.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox443.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox443.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox443.Style.Color = System.Drawing.Color.White
        Me.TextBox443.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox443.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox443.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox443.Value = "3ºP"
        '
        'TextBox444
        '
        Me.TextBox444.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.500701665878296R), Telerik.Reporting.Drawing.Unit.Cm(1.2003003358840942R))
        Me.TextBox444.Name = "TextBox444"
        Me.TextBox444.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox444.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox444.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox444.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox444.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox444.Style.Color = System.Drawing.Color.White
        Me.TextBox444.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox444.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox444.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox444.Value = "CE"
        '
        'TextBox445
        '
        Me.TextBox445.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0009021759033203R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox445.Name = "TextBox445"
        Me.TextBox445.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox445.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox445.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox445.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox445.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox445.Style.Color = System.Drawing.Color.White
        Me.TextBox445.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox445.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox445.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox445.Value = "CI"
        '
        'TextBox446
        '
        Me.TextBox446.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5011024475097656R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox446.Name = "TextBox446"
        Me.TextBox446.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox446.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox446.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox446.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox446.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox446.Style.Color = System.Drawing.Color.White
        Me.TextBox446.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox446.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox446.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox446.Value = "FT"
        '
        'TextBox447
        '
        Me.TextBox447.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.001302480697632R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox447.Name = "TextBox447"
        Me.TextBox447.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5421955585479736R))
        Me.TextBox447.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox447.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox447.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox447.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox447.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox447.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox447.Style.Color = System.Drawing.Color.White
        Me.TextBox447.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox447.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox447.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox447.Value = "FI"
        '
        'Panel46
        '
        Me.Panel46.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox448, Me.TextBox449, Me.TextBox450, Me.TextBox451, Me.TextBox452, Me.TextBox453})
        Me.Panel46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0017037073848769069R), Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R))
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499699115753174R), Telerik.Reporting.Drawing.Unit.Cm(1.19979989528656R))
        Me.Panel46.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Panel46.Style.BorderColor.Default = System.Drawing.Color.White
        Me.Panel46.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel46.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel46.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.4000000059604645R)
        Me.Panel46.StyleName = ""
        '
        'TextBox448
        '
        Me.TextBox448.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4515352249145508R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TextBox448.Name = "TextBox448"
        Me.TextBox448.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0491664409637451R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.TextBox448.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox448.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox448.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox448.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox448.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox448.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox448.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox448.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox448.Style.Color = System.Drawing.Color.White
        Me.TextBox448.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox448.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox448.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox448.Value = ",Turma"
        '
        'TextBox449
        '
        Me.TextBox449.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TextBox449.Name = "TextBox449"
        Me.TextBox449.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000002026557922R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.TextBox449.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox449.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox449.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox449.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox449.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox449.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox449.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox449.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox449.Style.Color = System.Drawing.Color.White
        Me.TextBox449.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox449.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox449.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox449.Value = "Ano"
        '
        'TextBox450
        '
        Me.TextBox450.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6003003120422363R), Telerik.Reporting.Drawing.Unit.Cm(0.6797975301742554R))
        Me.TextBox450.Name = "TextBox450"
        Me.TextBox450.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7490296363830566R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox450.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox450.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox450.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox450.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox450.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox450.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox450.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox450.Style.Color = System.Drawing.Color.White
        Me.TextBox450.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox450.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox450.Value = " "
        '
        'TextBox451
        '
        Me.TextBox451.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.500901937484741R), Telerik.Reporting.Drawing.Unit.Cm(0.6797972321510315R))
        Me.TextBox451.Name = "TextBox451"
        Me.TextBox451.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7973931431770325R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox451.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox451.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox451.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox451.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox451.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox451.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox451.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox451.Style.Color = System.Drawing.Color.White
        Me.TextBox451.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox451.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox451.Value = " "
        '
        'TextBox452
        '
        Me.TextBox452.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0015809758333489299R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox452.Name = "TextBox452"
        Me.TextBox452.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4987200498580933R), Telerik.Reporting.Drawing.Unit.Cm(0.5995001196861267R))
        Me.TextBox452.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox452.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox452.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox452.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox452.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox452.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox452.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox452.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox452.Style.Color = System.Drawing.Color.White
        Me.TextBox452.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox452.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox452.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox452.Value = "Ano Escolar "
        '
        'TextBox453
        '
        Me.TextBox453.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.500501036643982R), Telerik.Reporting.Drawing.Unit.Cm(0.09984990209341049R))
        Me.TextBox453.Name = "TextBox453"
        Me.TextBox453.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7977938652038574R), Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R))
        Me.TextBox453.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox453.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox453.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox453.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox453.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox453.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox453.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox453.Style.Color = System.Drawing.Color.White
        Me.TextBox453.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox453.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox453.Value = " "
        '
        'Panel47
        '
        Me.Panel47.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox454, Me.TextBox455, Me.TextBox456, Me.TextBox457, Me.TextBox458, Me.TextBox459, Me.TextBox460, Me.Panel48})
        Me.Panel47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.38739538192749R), Telerik.Reporting.Drawing.Unit.Cm(1.5399599075317383R))
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.501302719116211R), Telerik.Reporting.Drawing.Unit.Cm(1.7426961660385132R))
        Me.Panel47.StyleName = ""
        '
        'TextBox454
        '
        Me.TextBox454.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010039222979685292R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox454.Name = "TextBox454"
        Me.TextBox454.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox454.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox454.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox454.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox454.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox454.Style.Color = System.Drawing.Color.White
        Me.TextBox454.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox454.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox454.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox454.Value = "1ºP"
        '
        'TextBox455
        '
        Me.TextBox455.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.500300943851471R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox455.Name = "TextBox455"
        Me.TextBox455.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox455.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox455.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox455.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
    End Sub
End Class
End Namespace
