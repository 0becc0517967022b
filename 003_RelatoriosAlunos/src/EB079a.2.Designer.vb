Namespace Relatorios.Alunos
Partial Public Class EB079a
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart2()
        '
        'TextBox211
        '
        Me.TextBox211.CanGrow = False
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox211.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox211.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox211.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox211.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox211.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox211.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox211.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox211.Style.Color = System.Drawing.Color.Navy
        Me.TextBox211.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox211.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox211.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox211.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox211.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox211.StyleName = ""
        Me.TextBox211.Value = "R"
        '
        'TextBox215
        '
        Me.TextBox215.CanGrow = False
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox215.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox215.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox215.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox215.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox215.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox215.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox215.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox215.Style.Color = System.Drawing.Color.Navy
        Me.TextBox215.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox215.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox215.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox215.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox215.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox215.StyleName = ""
        Me.TextBox215.Value = "N"
        '
        'txtDisc6
        '
        Me.txtDisc6.CanGrow = False
        Me.txtDisc6.Multiline = False
        Me.txtDisc6.Name = "txtDisc6"
        Me.txtDisc6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc6.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc6.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDisc6.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc6.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDisc6.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDisc6.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDisc6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc6.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc6.StyleName = ""
        Me.txtDisc6.Value = ""
        '
        'TextBox237
        '
        Me.TextBox237.CanGrow = False
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox237.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox237.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox237.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox237.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox237.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox237.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox237.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox237.Style.Color = System.Drawing.Color.Navy
        Me.TextBox237.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox237.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox237.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox237.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox237.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox237.StyleName = ""
        Me.TextBox237.Value = "F"
        '
        'TextBox223
        '
        Me.TextBox223.CanGrow = False
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox223.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox223.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox223.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox223.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox223.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox223.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox223.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox223.Style.Color = System.Drawing.Color.Navy
        Me.TextBox223.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox223.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox223.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox223.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox223.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox223.StyleName = ""
        Me.TextBox223.Value = "R"
        '
        'TextBox227
        '
        Me.TextBox227.CanGrow = False
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox227.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox227.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox227.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox227.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox227.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox227.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox227.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox227.Style.Color = System.Drawing.Color.Navy
        Me.TextBox227.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox227.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox227.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox227.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox227.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox227.StyleName = ""
        Me.TextBox227.Value = "N"
        '
        'txtDisc7
        '
        Me.txtDisc7.CanGrow = False
        Me.txtDisc7.Multiline = False
        Me.txtDisc7.Name = "txtDisc7"
        Me.txtDisc7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtDisc7.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc7.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDisc7.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc7.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDisc7.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDisc7.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDisc7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc7.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc7.StyleName = ""
        Me.txtDisc7.Value = ""
        '
        'TextBox63
        '
        Me.TextBox63.CanGrow = False
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.9000000357627869R))
        Me.TextBox63.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox63.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox63.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox63.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.Color = System.Drawing.Color.Navy
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.StyleName = ""
        Me.TextBox63.Value = "CF"
        '
        'TextBox231
        '
        Me.TextBox231.CanGrow = False
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox231.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox231.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox231.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox231.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox231.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox231.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox231.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox231.Style.Color = System.Drawing.Color.Navy
        Me.TextBox231.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox231.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox231.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox231.Value = "COMP. SOCIOCULTURAL"
        '
        'TextBox200
        '
        Me.TextBox200.CanGrow = False
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox200.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox200.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox200.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox200.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox200.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox200.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox200.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox200.Style.Color = System.Drawing.Color.Navy
        Me.TextBox200.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox200.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox200.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox200.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox200.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox200.StyleName = ""
        Me.TextBox200.Value = "F"
        '
        'TextBox192
        '
        Me.TextBox192.CanGrow = False
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox192.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox192.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox192.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox192.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox192.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox192.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox192.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox192.Style.Color = System.Drawing.Color.Navy
        Me.TextBox192.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox192.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox192.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox192.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox192.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox192.StyleName = ""
        Me.TextBox192.Value = "R"
        '
        'TextBox197
        '
        Me.TextBox197.CanGrow = False
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox197.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox197.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox197.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox197.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox197.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox197.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox197.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox197.Style.Color = System.Drawing.Color.Navy
        Me.TextBox197.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox197.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox197.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox197.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox197.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox197.StyleName = ""
        Me.TextBox197.Value = "N"
        '
        'txtDisc8
        '
        Me.txtDisc8.CanGrow = False
        Me.txtDisc8.Multiline = False
        Me.txtDisc8.Name = "txtDisc8"
        Me.txtDisc8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9000000357627869R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc8.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc8.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDisc8.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc8.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDisc8.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDisc8.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDisc8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc8.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc8.StyleName = ""
        Me.txtDisc8.Value = ""
        '
        'TextBox201
        '
        Me.TextBox201.CanGrow = False
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox201.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox201.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox201.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox201.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox201.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox201.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox201.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox201.Style.Color = System.Drawing.Color.Navy
        Me.TextBox201.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox201.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox201.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox201.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox201.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox201.StyleName = ""
        Me.TextBox201.Value = "F"
        '
        'TextBox202
        '
        Me.TextBox202.CanGrow = False
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox202.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox202.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox202.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox202.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox202.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox202.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox202.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox202.Style.Color = System.Drawing.Color.Navy
        Me.TextBox202.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox202.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox202.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox202.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox202.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox202.StyleName = ""
        Me.TextBox202.Value = "R"
        '
        'TextBox205
        '
        Me.TextBox205.CanGrow = False
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox205.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox205.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox205.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox205.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox205.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox205.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox205.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox205.Style.Color = System.Drawing.Color.Navy
        Me.TextBox205.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox205.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox205.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox205.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox205.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox205.StyleName = ""
        Me.TextBox205.Value = "N"
        '
        'txtDisc9
        '
        Me.txtDisc9.CanGrow = False
        Me.txtDisc9.Multiline = False
        Me.txtDisc9.Name = "txtDisc9"
        Me.txtDisc9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc9.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc9.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDisc9.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc9.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDisc9.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDisc9.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDisc9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc9.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc9.StyleName = ""
        Me.txtDisc9.Value = ""
        '
        'TextBox206
        '
        Me.TextBox206.CanGrow = False
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox206.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox206.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox206.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox206.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox206.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox206.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox206.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox206.Style.Color = System.Drawing.Color.Navy
        Me.TextBox206.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox206.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox206.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox206.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox206.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox206.StyleName = ""
        Me.TextBox206.Value = "F"
        '
        'TextBox208
        '
        Me.TextBox208.CanGrow = False
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox208.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox208.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox208.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox208.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox208.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox208.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox208.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox208.Style.Color = System.Drawing.Color.Navy
        Me.TextBox208.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox208.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox208.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox208.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox208.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox208.StyleName = ""
        Me.TextBox208.Value = "R"
        '
        'TextBox210
        '
        Me.TextBox210.CanGrow = False
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox210.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox210.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox210.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox210.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox210.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox210.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox210.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox210.Style.Color = System.Drawing.Color.Navy
        Me.TextBox210.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox210.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox210.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox210.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox210.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox210.StyleName = ""
        Me.TextBox210.Value = "N"
        '
        'txtDisc10
        '
        Me.txtDisc10.CanGrow = False
        Me.txtDisc10.Multiline = False
        Me.txtDisc10.Name = "txtDisc10"
        Me.txtDisc10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9000000357627869R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtDisc10.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc10.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDisc10.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc10.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDisc10.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDisc10.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDisc10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc10.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc10.StyleName = ""
        Me.txtDisc10.Value = ""
        '
        'TextBox212
        '
        Me.TextBox212.CanGrow = False
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.9000000357627869R))
        Me.TextBox212.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox212.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox212.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox212.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox212.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox212.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox212.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox212.Style.Color = System.Drawing.Color.Navy
        Me.TextBox212.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox212.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox212.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox212.StyleName = ""
        Me.TextBox212.Value = "CF"
        '
        'TextBox194
        '
        Me.TextBox194.CanGrow = False
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox194.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox194.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox194.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox194.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox194.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox194.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox194.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox194.Style.Color = System.Drawing.Color.Navy
        Me.TextBox194.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox194.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox194.StyleName = ""
        Me.TextBox194.Value = "COMP. CIENTÍFICA"
        '
        'TextBox285
        '
        Me.TextBox285.CanGrow = False
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox285.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox285.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox285.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox285.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox285.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox285.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox285.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox285.Style.Color = System.Drawing.Color.Navy
        Me.TextBox285.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox285.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox285.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox285.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox285.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox285.StyleName = ""
        Me.TextBox285.Value = "F"
        '
        'TextBox222
        '
        Me.TextBox222.CanGrow = False
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox222.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox222.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox222.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox222.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox222.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox222.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox222.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox222.Style.Color = System.Drawing.Color.Navy
        Me.TextBox222.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox222.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox222.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox222.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox222.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox222.StyleName = ""
        Me.TextBox222.Value = "R"
        '
        'TextBox229
        '
        Me.TextBox229.CanGrow = False
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox229.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox229.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox229.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox229.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox229.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox229.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox229.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox229.Style.Color = System.Drawing.Color.Navy
        Me.TextBox229.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox229.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox229.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox229.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox229.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox229.StyleName = ""
        Me.TextBox229.Value = "N"
        '
        'txtDisc11
        '
        Me.txtDisc11.CanGrow = False
        Me.txtDisc11.Multiline = False
        Me.txtDisc11.Name = "txtDisc11"
        Me.txtDisc11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc11.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc11.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDisc11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc11.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDisc11.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDisc11.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDisc11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc11.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc11.StyleName = ""
        Me.txtDisc11.Value = ""
        '
        'TextBox234
        '
        Me.TextBox234.CanGrow = False
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox234.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox234.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox234.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox234.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox234.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox234.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox234.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox234.Style.Color = System.Drawing.Color.Navy
        Me.TextBox234.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox234.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox234.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox234.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox234.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox234.StyleName = ""
        Me.TextBox234.Value = "F"
        '
        'TextBox239
        '
        Me.TextBox239.CanGrow = False
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox239.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox239.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox239.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox239.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox239.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox239.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox239.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox239.Style.Color = System.Drawing.Color.Navy
        Me.TextBox239.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox239.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    End Sub
End Class
End Namespace
