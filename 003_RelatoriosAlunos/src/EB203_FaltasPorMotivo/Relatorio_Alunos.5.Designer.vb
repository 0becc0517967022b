Namespace Relatorios.Alunos.EB203_FaltasPorMotivo
Partial Class Relatorio_Alunos
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart6()
        
        Me.TextBox127.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox127.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox127.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox127.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox127.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox127.StyleName = ""
        Me.TextBox127.Value = " {Sum(Fields.F8)}"
        '
        'TextBox128
        '
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.59999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox128.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox128.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox128.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox128.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox128.Style.Color = System.Drawing.Color.Navy
        Me.TextBox128.Style.Font.Name = "Arial"
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox128.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox128.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.StyleName = ""
        Me.TextBox128.Value = " {Sum(Fields.F9)}"
        '
        'TextBox129
        '
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox129.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox129.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox129.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox129.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox129.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox129.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox129.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox129.Style.Color = System.Drawing.Color.Navy
        Me.TextBox129.Style.Font.Name = "Arial"
        Me.TextBox129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox129.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox129.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox129.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox129.StyleName = ""
        Me.TextBox129.Value = " {Sum(Fields.F10)}"
        '
        'TextBox130
        '
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox130.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox130.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox130.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox130.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox130.Style.Color = System.Drawing.Color.Navy
        Me.TextBox130.Style.Font.Name = "Arial"
        Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox130.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox130.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox130.StyleName = ""
        Me.TextBox130.Value = " {Sum(Fields.F11)}"
        '
        'TextBox131
        '
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox131.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox131.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox131.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox131.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox131.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox131.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox131.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox131.Style.Color = System.Drawing.Color.Navy
        Me.TextBox131.Style.Font.Name = "Arial"
        Me.TextBox131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox131.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox131.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox131.StyleName = ""
        Me.TextBox131.Value = " {Sum(Fields.F12)}"
        '
        'TextBox132
        '
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.59999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox132.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox132.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox132.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox132.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox132.Style.Color = System.Drawing.Color.Navy
        Me.TextBox132.Style.Font.Name = "Arial"
        Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox132.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox132.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox132.StyleName = ""
        Me.TextBox132.Value = " {Sum(Fields.F13)}"
        '
        'TextBox133
        '
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.59999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox133.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox133.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox133.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox133.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox133.Style.Color = System.Drawing.Color.Navy
        Me.TextBox133.Style.Font.Name = "Arial"
        Me.TextBox133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox133.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox133.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox133.StyleName = ""
        Me.TextBox133.Value = " {Sum(Fields.F14)}"
        '
        'TextBox137
        '
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.59999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox137.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox137.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox137.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox137.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox137.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox137.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox137.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox137.Style.Color = System.Drawing.Color.Navy
        Me.TextBox137.Style.Font.Name = "Arial"
        Me.TextBox137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox137.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox137.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox137.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox137.StyleName = ""
        Me.TextBox137.Value = " {Sum(Fields.F15)}"
        '
        'TextBox138
        '
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox138.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox138.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox138.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox138.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox138.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox138.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox138.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox138.Style.Color = System.Drawing.Color.Navy
        Me.TextBox138.Style.Font.Name = "Arial"
        Me.TextBox138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox138.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox138.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox138.StyleName = ""
        Me.TextBox138.Value = " {Sum(Fields.F16)}"
        '
        'TextBox139
        '
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.59999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox139.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox139.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox139.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox139.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox139.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox139.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox139.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox139.Style.Color = System.Drawing.Color.Navy
        Me.TextBox139.Style.Font.Name = "Arial"
        Me.TextBox139.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox139.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox139.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox139.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox139.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox139.StyleName = ""
        Me.TextBox139.Value = " {Sum(Fields.F17)}"
        '
        'TextBox140
        '
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox140.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox140.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox140.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox140.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox140.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox140.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox140.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox140.Style.Color = System.Drawing.Color.Navy
        Me.TextBox140.Style.Font.Name = "Arial"
        Me.TextBox140.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox140.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox140.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox140.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox140.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox140.StyleName = ""
        Me.TextBox140.Value = " {Sum(Fields.F18)}"
        '
        'TextBox141
        '
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox141.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox141.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox141.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox141.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox141.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox141.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox141.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox141.Style.Color = System.Drawing.Color.Navy
        Me.TextBox141.Style.Font.Name = "Arial"
        Me.TextBox141.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox141.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox141.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox141.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox141.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox141.StyleName = ""
        Me.TextBox141.Value = " {Sum(Fields.F19)}"
        '
        'TextBox142
        '
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox142.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox142.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox142.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox142.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox142.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox142.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox142.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox142.Style.Color = System.Drawing.Color.Navy
        Me.TextBox142.Style.Font.Name = "Arial"
        Me.TextBox142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox142.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox142.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox142.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox142.StyleName = ""
        Me.TextBox142.Value = " {Sum(Fields.F20)}"
        '
        'TextBox144
        '
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox144.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox144.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox144.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox144.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox144.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox144.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox144.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox144.Style.Color = System.Drawing.Color.Navy
        Me.TextBox144.Style.Font.Name = "Arial"
        Me.TextBox144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox144.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox144.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox144.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox144.StyleName = ""
        Me.TextBox144.Value = " {Sum(Fields.F21)}"
        '
        'TextBox145
        '
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox145.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox145.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox145.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox145.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox145.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox145.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox145.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox145.Style.Color = System.Drawing.Color.Navy
        Me.TextBox145.Style.Font.Name = "Arial"
        Me.TextBox145.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox145.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox145.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox145.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox145.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox145.StyleName = ""
        Me.TextBox145.Value = " {Sum(Fields.F22)}"
        '
        'TextBox146
        '
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox146.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox146.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox146.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox146.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox146.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox146.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox146.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox146.Style.Color = System.Drawing.Color.Navy
        Me.TextBox146.Style.Font.Name = "Arial"
        Me.TextBox146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox146.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox146.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox146.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox146.StyleName = ""
        Me.TextBox146.Value = " {Sum(Fields.F23)}"
        '
        'TextBox147
        '
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.59999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox147.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox147.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox147.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox147.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox147.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox147.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox147.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox147.Style.Color = System.Drawing.Color.Navy
        Me.TextBox147.Style.Font.Name = "Arial"
        Me.TextBox147.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox147.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox147.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox147.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox147.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox147.StyleName = ""
        Me.TextBox147.Value = " {Sum(Fields.F24)}"
        '
        'TextBox148
        '
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox148.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox148.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox148.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox148.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox148.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox148.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox148.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox148.Style.Color = System.Drawing.Color.Navy
        Me.TextBox148.Style.Font.Name = "Arial"
        Me.TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox148.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox148.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox148.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox148.StyleName = ""
        Me.TextBox148.Value = " {Sum(Fields.F25)}"
        '
        'TextBox149
        '
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.59999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox149.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox149.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox149.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox149.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox149.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox149.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox149.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox149.Style.Color = System.Drawing.Color.Navy
        Me.TextBox149.Style.Font.Name = "Arial"
        Me.TextBox149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox149.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox149.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox149.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox149.StyleName = ""
        Me.TextBox149.Value = " {Sum(Fields.F26)}"
        '
        'TextBox151
        '
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox151.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox151.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox151.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox151.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox151.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox151.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox151.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox151.Style.Color = System.Drawing.Color.Navy
        Me.TextBox151.Style.Font.Name = "Arial"
        Me.TextBox151.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox151.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox151.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox151.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox151.StyleName = ""
        Me.TextBox151.Value = " {Sum(Fields.F27)}"
        '
        'TextBox152
        '
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox152.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox152.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox152.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox152.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox152.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox152.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox152.Style.Color = System.Drawing.Color.Navy
        Me.TextBox152.Style.Font.Name = "Arial"
        Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox152.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox152.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox152.StyleName = ""
        Me.TextBox152.Value = " {Sum(Fields.F28)}"
        '
        'TextBox153
        '
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox153.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox153.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox153.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox153.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox153.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox153.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox153.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox153.Style.Color = System.Drawing.Color.Navy
        Me.TextBox153.Style.Font.Name = "Arial"
        Me.TextBox153.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox153.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox153.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox153.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox153.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox153.StyleName = ""
        Me.TextBox153.Value = " {Sum(Fields.F29)}"
        '
        'TextBox154
        '
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox154.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox154.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox154.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox154.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox154.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox154.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox154.Style.Color = System.Drawing.Color.Navy
        Me.TextBox154.Style.Font.Name = "Arial"
        Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox154.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox154.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox154.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox154.StyleName = ""
        Me.TextBox154.Value = " {Sum(Fields.F30)}"
        '
        'TextBox155
        '
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox155.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox155.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox155.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox155.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox155.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox155.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox155.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox155.Style.Color = System.Drawing.Color.Navy
        Me.TextBox155.Style.Font.Name = "Arial"
        Me.TextBox155.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox155.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox155.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox155.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox155.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox155.StyleName = ""
        Me.TextBox155.Value = " {Sum(Fields.F31)}"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.3499999046325684R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral, Me.Shape2, Me.Shape1, Me.txtTituloRelatorio, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.Panel1})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5999996662139893R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700101852416992R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1R)
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.467507839202881R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700101852416992R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'txtTituloRelatorio
        '
        Me.txtTituloRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.8675076961517334R))
        Me.txtTituloRelatorio.Name = "txtTituloRelatorio"
        Me.txtTituloRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.5999998450279236R))
        Me.txtTituloRelatorio.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtTituloRelatorio.Style.Color = System.Drawing.Color.White
        Me.txtTituloRelatorio.Style.Font.Bold = True
        Me.txtTituloRelatorio.Style.Font.Name = "Tahoma"
        Me.txtTituloRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTituloRelatorio.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15R)
        Me.txtTituloRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTituloRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloRelatorio.Value = "MAPA DE FALTAS POR MOTIVO (TURMA/ALUNO)"
    End Sub
End Class
End Namespace
