Namespace Relatorios.Alunos.EB184
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart14()

        Me.TextBox410.Style.Color = System.Drawing.Color.Black
        Me.TextBox410.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox410.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox410.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox410.StyleName = ""
        Me.TextBox410.Value = " "
        '
        'TextBox411
        '
        Me.TextBox411.Name = "TextBox411"
        Me.TextBox411.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox411.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox411.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox411.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox411.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox411.Style.Color = System.Drawing.Color.Black
        Me.TextBox411.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox411.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox411.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox411.StyleName = ""
        Me.TextBox411.Value = " "
        '
        'TextBox412
        '
        Me.TextBox412.Name = "TextBox412"
        Me.TextBox412.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox412.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox412.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox412.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox412.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox412.Style.Color = System.Drawing.Color.Black
        Me.TextBox412.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox412.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox412.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox412.StyleName = ""
        Me.TextBox412.Value = " "
        '
        'TextBox413
        '
        Me.TextBox413.Name = "TextBox413"
        Me.TextBox413.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox413.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox413.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox413.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox413.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox413.Style.Color = System.Drawing.Color.Black
        Me.TextBox413.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox413.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox413.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox413.StyleName = ""
        Me.TextBox413.Value = " "
        '
        'TextBox414
        '
        Me.TextBox414.Name = "TextBox414"
        Me.TextBox414.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox414.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox414.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox414.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox414.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox414.Style.Color = System.Drawing.Color.Black
        Me.TextBox414.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox414.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox414.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox414.StyleName = ""
        Me.TextBox414.Value = " "
        '
        'TextBox415
        '
        Me.TextBox415.Name = "TextBox415"
        Me.TextBox415.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox415.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox415.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox415.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox415.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox415.Style.Color = System.Drawing.Color.Black
        Me.TextBox415.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox415.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox415.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox415.StyleName = ""
        Me.TextBox415.Value = " "
        '
        'TextBox416
        '
        Me.TextBox416.Name = "TextBox416"
        Me.TextBox416.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox416.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox416.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox416.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox416.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox416.Style.Color = System.Drawing.Color.Black
        Me.TextBox416.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox416.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox416.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox416.StyleName = ""
        Me.TextBox416.Value = " "
        '
        'TextBox417
        '
        Me.TextBox417.Name = "TextBox417"
        Me.TextBox417.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox417.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox417.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox417.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox417.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox417.Style.Color = System.Drawing.Color.Black
        Me.TextBox417.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox417.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox417.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox417.StyleName = ""
        Me.TextBox417.Value = " "
        '
        'TextBox418
        '
        Me.TextBox418.Name = "TextBox418"
        Me.TextBox418.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox418.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox418.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox418.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox418.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox418.Style.Color = System.Drawing.Color.Black
        Me.TextBox418.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox418.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox418.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox418.StyleName = ""
        Me.TextBox418.Value = " "
        '
        'TextBox419
        '
        Me.TextBox419.Name = "TextBox419"
        Me.TextBox419.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox419.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox419.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox419.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox419.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox419.Style.Color = System.Drawing.Color.Black
        Me.TextBox419.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox419.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox419.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox419.StyleName = ""
        Me.TextBox419.Value = " "
        '
        'TextBox420
        '
        Me.TextBox420.Name = "TextBox420"
        Me.TextBox420.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox420.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox420.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox420.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox420.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox420.Style.Color = System.Drawing.Color.Black
        Me.TextBox420.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox420.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox420.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox420.StyleName = ""
        Me.TextBox420.Value = " "
        '
        'TextBox421
        '
        Me.TextBox421.Name = "TextBox421"
        Me.TextBox421.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox421.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox421.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox421.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox421.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox421.Style.Color = System.Drawing.Color.Black
        Me.TextBox421.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox421.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox421.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox421.StyleName = ""
        Me.TextBox421.Value = " "
        '
        'TextBox423
        '
        Me.TextBox423.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4078124761581421R), Telerik.Reporting.Drawing.Unit.Cm(4.0584769248962402R))
        Me.TextBox423.Name = "TextBox423"
        Me.TextBox423.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4782640933990479R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox423.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox423.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox423.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox423.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox423.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox423.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox423.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox423.Style.Color = System.Drawing.Color.White
        Me.TextBox423.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5)
        Me.TextBox423.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox423.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox423.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox423.StyleName = ""
        Me.TextBox423.Value = "Resultado final de ano / ciclo"
        '
        'TextBox424
        '
        Me.TextBox424.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.8948962688446045R), Telerik.Reporting.Drawing.Unit.Cm(4.0584769248962402R))
        Me.TextBox424.Name = "TextBox424"
        Me.TextBox424.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4643206596374512R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox424.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox424.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox424.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox424.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox424.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox424.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox424.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox424.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox424.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox424.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox424.StyleName = ""
        Me.TextBox424.Value = " "
        '
        'TextBox425
        '
        Me.TextBox425.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.3609366416931152R), Telerik.Reporting.Drawing.Unit.Cm(4.0584769248962402R))
        Me.TextBox425.Name = "TextBox425"
        Me.TextBox425.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4922995567321777R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox425.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox425.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox425.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox425.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox425.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox425.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox425.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox425.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox425.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox425.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox425.StyleName = ""
        Me.TextBox425.Value = " "
        '
        'TextBox426
        '
        Me.TextBox426.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.853436470031738R), Telerik.Reporting.Drawing.Unit.Cm(4.0584769248962402R))
        Me.TextBox426.Name = "TextBox426"
        Me.TextBox426.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4984943866729736R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox426.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox426.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox426.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox426.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox426.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox426.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox426.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox426.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox426.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox426.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox426.StyleName = ""
        Me.TextBox426.Value = " "
        '
        'TextBox427
        '
        Me.TextBox427.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.37239933013916R), Telerik.Reporting.Drawing.Unit.Cm(4.0584769248962402R))
        Me.TextBox427.Name = "TextBox427"
        Me.TextBox427.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4863169193267822R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox427.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox427.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox427.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox427.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox427.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox427.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox427.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox427.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox427.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox427.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox427.StyleName = ""
        Me.TextBox427.Value = " "
        '
        'Panel35
        '
        Me.Panel35.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox347, Me.TextBox348, Me.TextBox349, Me.TextBox350, Me.TextBox351, Me.TextBox352, Me.TextBox353, Me.Panel36})
        Me.Panel35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.401735305786133R), Telerik.Reporting.Drawing.Unit.Cm(1.5404506921768188R))
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.501302719116211R), Telerik.Reporting.Drawing.Unit.Cm(1.7426961660385132R))
        Me.Panel35.StyleName = ""
        '
        'TextBox347
        '
        Me.TextBox347.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010039222979685292R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox347.Name = "TextBox347"
        Me.TextBox347.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox347.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox347.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox347.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox347.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox347.Style.Color = System.Drawing.Color.White
        Me.TextBox347.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox347.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox347.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox347.Value = "1ºP"
        '
        'TextBox348
        '
        Me.TextBox348.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.500300943851471R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox348.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox348.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox348.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox348.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox348.Style.Color = System.Drawing.Color.White
        Me.TextBox348.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox348.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox348.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox348.Value = "2ºP"
        '
        'TextBox349
        '
        Me.TextBox349.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.000501275062561R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox349.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox349.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox349.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox349.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox349.Style.Color = System.Drawing.Color.White
        Me.TextBox349.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox349.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox349.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox349.Value = "3ºP"
        '
        'TextBox350
        '
        Me.TextBox350.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.500701665878296R), Telerik.Reporting.Drawing.Unit.Cm(1.2003003358840942R))
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox350.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox350.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox350.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox350.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox350.Style.Color = System.Drawing.Color.White
        Me.TextBox350.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox350.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox350.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox350.Value = "CE"
        '
        'TextBox351
        '
        Me.TextBox351.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0009021759033203R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox351.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox351.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox351.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox351.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox351.Style.Color = System.Drawing.Color.White
        Me.TextBox351.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox351.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox351.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox351.Value = "CI"
        '
        'TextBox352
        '
        Me.TextBox352.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5011024475097656R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox352.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox352.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox352.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox352.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox352.Style.Color = System.Drawing.Color.White
        Me.TextBox352.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox352.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox352.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox352.Value = "FT"
        '
        'TextBox353
        '
        Me.TextBox353.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.001302480697632R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.5421955585479736R))
        Me.TextBox353.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox353.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox353.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox353.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox353.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox353.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox353.Style.Color = System.Drawing.Color.White
        Me.TextBox353.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox353.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox353.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox353.Value = "FI"
        '
        'Panel36
        '
        Me.Panel36.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox354, Me.TextBox355, Me.TextBox356, Me.TextBox357, Me.TextBox358, Me.TextBox359})
        Me.Panel36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0017037073848769069R), Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R))
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499699115753174R), Telerik.Reporting.Drawing.Unit.Cm(1.19979989528656R))
        Me.Panel36.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Panel36.Style.BorderColor.Default = System.Drawing.Color.White
        Me.Panel36.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel36.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel36.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.4000000059604645R)
        Me.Panel36.StyleName = ""
        '
        'TextBox354
        '
        Me.TextBox354.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4515352249145508R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TextBox354.Name = "TextBox354"
        Me.TextBox354.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0491664409637451R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.TextBox354.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox354.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox354.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox354.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox354.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox354.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox354.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox354.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox354.Style.Color = System.Drawing.Color.White
        Me.TextBox354.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox354.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox354.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox354.Value = ",Turma"
        '
        'TextBox355
        '
        Me.TextBox355.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TextBox355.Name = "TextBox355"
        Me.TextBox355.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000002026557922R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.TextBox355.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox355.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox355.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox355.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox355.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox355.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox355.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox355.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox355.Style.Color = System.Drawing.Color.White
        Me.TextBox355.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox355.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox355.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox355.Value = "Ano"
        '
        'TextBox356
        '
        Me.TextBox356.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6003003120422363R), Telerik.Reporting.Drawing.Unit.Cm(0.6797975301742554R))
        Me.TextBox356.Name = "TextBox356"
        Me.TextBox356.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7490296363830566R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox356.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox356.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox356.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox356.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox356.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox356.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox356.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox356.Style.Color = System.Drawing.Color.White
        Me.TextBox356.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox356.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox356.Value = " "
        '
        'TextBox357
        '
        Me.TextBox357.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.500901937484741R), Telerik.Reporting.Drawing.Unit.Cm(0.6797972321510315R))
        Me.TextBox357.Name = "TextBox357"
        Me.TextBox357.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7973931431770325R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox357.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox357.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox357.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox357.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox357.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox357.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox357.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox357.Style.Color = System.Drawing.Color.White
        Me.TextBox357.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox357.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox357.Value = " "
        '
        'TextBox358
        '
        Me.TextBox358.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0015809758333489299R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox358.Name = "TextBox358"
        Me.TextBox358.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4987200498580933R), Telerik.Reporting.Drawing.Unit.Cm(0.5995001196861267R))
        Me.TextBox358.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox358.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox358.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox358.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox358.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox358.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox358.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox358.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox358.Style.Color = System.Drawing.Color.White
        Me.TextBox358.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox358.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox358.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox358.Value = "Ano Escolar "
        '
        'TextBox359
        '
        Me.TextBox359.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.500501036643982R), Telerik.Reporting.Drawing.Unit.Cm(0.09984990209341049R))
        Me.TextBox359.Name = "TextBox359"
        Me.TextBox359.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7977938652038574R), Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R))
        Me.TextBox359.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox359.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox359.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox359.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox359.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox359.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox359.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox359.Style.Color = System.Drawing.Color.White
        Me.TextBox359.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox359.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox359.Value = " "
        '
        'Panel37
        '
        Me.Panel37.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox360, Me.TextBox361, Me.TextBox362, Me.TextBox363, Me.TextBox364, Me.TextBox365, Me.TextBox366, Me.Panel38})
        Me.Panel37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.909235954284668R), Telerik.Reporting.Drawing.Unit.Cm(1.5404506921768188R))
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.501302719116211R), Telerik.Reporting.Drawing.Unit.Cm(1.7426961660385132R))
        Me.Panel37.StyleName = ""
        '
        'TextBox360
        '
        Me.TextBox360.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010039222979685292R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox360.Name = "TextBox360"
        Me.TextBox360.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox360.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox360.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox360.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox360.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox360.Style.Color = System.Drawing.Color.White
        Me.TextBox360.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox360.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox360.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox360.Value = "1ºP"
        '
        'TextBox361
        '
        Me.TextBox361.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.500300943851471R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox361.Name = "TextBox361"
        Me.TextBox361.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox361.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox361.Style.BorderColor.Default = System.Drawing.Color.White

    End Sub

End Class
End Namespace
