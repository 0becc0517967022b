Partial Public Class SubReportPautaAgrupada
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart4()
        '
        'TextBox30
        '
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox30.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox30.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox30.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.StyleName = ""
        Me.TextBox30.Value = "= GetItemCampo(Fields.Campos, 19)"
        '
        'TextBox32
        '
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox32.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox32.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox32.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.StyleName = ""
        Me.TextBox32.Value = "= GetItemCampo(Fields.Campos, 15)"
        '
        'TextBox34
        '
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox34.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox34.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox34.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.StyleName = ""
        Me.TextBox34.Value = "= GetItemCampo(Fields.Campos, 16)"
        '
        'TextBox36
        '
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1798762083053589R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox36.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox36.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.Color = System.Drawing.Color.Navy
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "Nº"
        '
        'TextBox38
        '
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.522231101989746R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox38.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox38.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.Color = System.Drawing.Color.Navy
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "Nome"
        '
        'txtCol_1
        '
        Me.txtCol_1.Multiline = True
        Me.txtCol_1.Name = "txtCol_1"
        Me.txtCol_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtCol_1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol_1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol_1.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCol_1.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol_1.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol_1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCol_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_1.Style.Color = System.Drawing.Color.Navy
        Me.txtCol_1.Style.Font.Bold = False
        Me.txtCol_1.Style.Font.Name = "Arial"
        Me.txtCol_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol_1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtCol_1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtCol_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol_1.Value = ""
        '
        'txtCol_2
        '
        Me.txtCol_2.Multiline = True
        Me.txtCol_2.Name = "txtCol_2"
        Me.txtCol_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtCol_2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol_2.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol_2.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCol_2.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol_2.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol_2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCol_2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_2.Style.Color = System.Drawing.Color.Navy
        Me.txtCol_2.Style.Font.Bold = False
        Me.txtCol_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol_2.Value = ""
        '
        'txtCol_3
        '
        Me.txtCol_3.Multiline = True
        Me.txtCol_3.Name = "txtCol_3"
        Me.txtCol_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtCol_3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol_3.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol_3.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCol_3.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol_3.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol_3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCol_3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_3.Style.Color = System.Drawing.Color.Navy
        Me.txtCol_3.Style.Font.Bold = False
        Me.txtCol_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol_3.Value = ""
        '
        'txtCol_4
        '
        Me.txtCol_4.Multiline = True
        Me.txtCol_4.Name = "txtCol_4"
        Me.txtCol_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtCol_4.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol_4.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol_4.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCol_4.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol_4.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol_4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCol_4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_4.Style.Color = System.Drawing.Color.Navy
        Me.txtCol_4.Style.Font.Bold = False
        Me.txtCol_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol_4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol_4.Value = ""
        '
        'txtCol_5
        '
        Me.txtCol_5.Multiline = True
        Me.txtCol_5.Name = "txtCol_5"
        Me.txtCol_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtCol_5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol_5.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol_5.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCol_5.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol_5.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol_5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCol_5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_5.Style.Color = System.Drawing.Color.Navy
        Me.txtCol_5.Style.Font.Bold = False
        Me.txtCol_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol_5.Value = ""
        '
        'txtCol_6
        '
        Me.txtCol_6.Multiline = True
        Me.txtCol_6.Name = "txtCol_6"
        Me.txtCol_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtCol_6.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol_6.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol_6.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCol_6.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol_6.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol_6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCol_6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_6.Style.Color = System.Drawing.Color.Navy
        Me.txtCol_6.Style.Font.Bold = False
        Me.txtCol_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol_6.Value = ""
        '
        'txtCol_7
        '
        Me.txtCol_7.Multiline = True
        Me.txtCol_7.Name = "txtCol_7"
        Me.txtCol_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtCol_7.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol_7.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol_7.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCol_7.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol_7.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol_7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCol_7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_7.Style.Color = System.Drawing.Color.Navy
        Me.txtCol_7.Style.Font.Bold = False
        Me.txtCol_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol_7.Value = ""
        '
        'txtCol_8
        '
        Me.txtCol_8.Multiline = True
        Me.txtCol_8.Name = "txtCol_8"
        Me.txtCol_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtCol_8.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol_8.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol_8.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCol_8.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol_8.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol_8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCol_8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_8.Style.Color = System.Drawing.Color.Navy
        Me.txtCol_8.Style.Font.Bold = False
        Me.txtCol_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol_8.Value = ""
        '
        'txtCol_9
        '
        Me.txtCol_9.Multiline = True
        Me.txtCol_9.Name = "txtCol_9"
        Me.txtCol_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtCol_9.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol_9.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol_9.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCol_9.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol_9.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol_9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCol_9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_9.Style.Color = System.Drawing.Color.Navy
        Me.txtCol_9.Style.Font.Bold = False
        Me.txtCol_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol_9.Value = ""
        '
        'txtCol_10
        '
        Me.txtCol_10.Multiline = True
        Me.txtCol_10.Name = "txtCol_10"
        Me.txtCol_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtCol_10.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol_10.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol_10.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCol_10.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol_10.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol_10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCol_10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_10.Style.Color = System.Drawing.Color.Navy
        Me.txtCol_10.Style.Font.Bold = False
        Me.txtCol_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol_10.Style.Visible = True
        Me.txtCol_10.Value = ""
        '
        'txtCol_11
        '
        Me.txtCol_11.Multiline = True
        Me.txtCol_11.Name = "txtCol_11"
        Me.txtCol_11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.099884271621704R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtCol_11.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol_11.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol_11.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCol_11.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol_11.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol_11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCol_11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_11.Style.Color = System.Drawing.Color.Navy
        Me.txtCol_11.Style.Font.Bold = False
        Me.txtCol_11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol_11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol_11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol_11.Style.Visible = True
        Me.txtCol_11.Value = ""
        '
        'txtCol_12
        '
        Me.txtCol_12.Multiline = True
        Me.txtCol_12.Name = "txtCol_12"
        Me.txtCol_12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.099884271621704R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtCol_12.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol_12.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol_12.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCol_12.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol_12.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol_12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCol_12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_12.Style.Color = System.Drawing.Color.Navy
        Me.txtCol_12.Style.Font.Bold = False
        Me.txtCol_12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol_12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol_12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol_12.Style.Visible = True
        Me.txtCol_12.Value = ""
        '
        'txtCol_13
        '
        Me.txtCol_13.Multiline = True
        Me.txtCol_13.Name = "txtCol_13"
        Me.txtCol_13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998845100402832R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtCol_13.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol_13.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol_13.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCol_13.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol_13.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol_13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCol_13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_13.Style.Color = System.Drawing.Color.Navy
        Me.txtCol_13.Style.Font.Bold = False
        Me.txtCol_13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol_13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol_13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol_13.Style.Visible = True
        Me.txtCol_13.Value = ""
        '
        'txtCol_14
        '
        Me.txtCol_14.Multiline = True
        Me.txtCol_14.Name = "txtCol_14"
        Me.txtCol_14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtCol_14.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol_14.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol_14.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCol_14.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol_14.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol_14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCol_14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_14.Style.Color = System.Drawing.Color.Navy
        Me.txtCol_14.Style.Font.Bold = False
        Me.txtCol_14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol_14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol_14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol_14.Style.Visible = True
        Me.txtCol_14.Value = ""
        '
        'txtCol_15
        '
        Me.txtCol_15.Multiline = True
        Me.txtCol_15.Name = "txtCol_15"
        Me.txtCol_15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtCol_15.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol_15.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol_15.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCol_15.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol_15.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtCol_15.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol_15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCol_15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_15.Style.Color = System.Drawing.Color.Navy
        Me.txtCol_15.Style.Font.Bold = False
        Me.txtCol_15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol_15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol_15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol_15.Style.Visible = True
        Me.txtCol_15.Value = ""
        '
        'txtCol_16
        '
        Me.txtCol_16.Name = "txtCol_16"
        Me.txtCol_16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtCol_16.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol_16.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol_16.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCol_16.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol_16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCol_16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_16.Style.Color = System.Drawing.Color.Navy
        Me.txtCol_16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol_16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol_16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol_16.StyleName = ""
        '
        'txtCol_17
        '
        Me.txtCol_17.Name = "txtCol_17"
        Me.txtCol_17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtCol_17.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol_17.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol_17.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCol_17.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol_17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCol_17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_17.Style.Color = System.Drawing.Color.Navy
        Me.txtCol_17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol_17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol_17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol_17.StyleName = ""
        '
        'txtCol_18
        '
        Me.txtCol_18.Name = "txtCol_18"
        Me.txtCol_18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtCol_18.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol_18.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol_18.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCol_18.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol_18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCol_18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_18.Style.Color = System.Drawing.Color.Navy
        Me.txtCol_18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol_18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol_18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol_18.StyleName = ""
        '
        'txtCol_19
        '
        Me.txtCol_19.Name = "txtCol_19"
        Me.txtCol_19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998845100402832R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtCol_19.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol_19.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol_19.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCol_19.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol_19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCol_19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_19.Style.Color = System.Drawing.Color.Navy
        Me.txtCol_19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol_19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol_19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol_19.StyleName = ""
        '
        'txtCol_20
        '
        Me.txtCol_20.Name = "txtCol_20"
        Me.txtCol_20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtCol_20.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol_20.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol_20.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCol_20.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtCol_20.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol_20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCol_20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol_20.Style.Color = System.Drawing.Color.Navy
        Me.txtCol_20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol_20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol_20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol_20.StyleName = ""
        '
        'PanelHeaderSemSombreado
        '
        Me.PanelHeaderSemSombreado.Name = "PanelHeaderSemSombreado"
        Me.PanelHeaderSemSombreado.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(21.997695922851562R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.PanelHeaderSemSombreado.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.PanelHeaderSemSombreado.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.PanelHeaderSemSombreado.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.PanelHeaderSemSombreado.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.PanelHeaderSemSombreado.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double


        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        group1.GroupFooter = Me.groupFooterSection
        group1.GroupHeader = Me.groupHeaderSection
        group1.Name = "group"
        group2.GroupFooter = Me.groupFooterSection1
        group2.GroupHeader = Me.groupHeaderSection1
        group2.Name = "group1"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1, group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection1, Me.groupFooterSection1})
        Me.Name = "SubReport4"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
