Namespace Relatorios.Alunos
Partial Public Class Subreport_EB077
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart5()
        '
        'TextBox183
        '
        Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox183.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox183.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox183.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox183.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox183.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox183.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox183.Style.Color = System.Drawing.Color.Black
        Me.TextBox183.Style.Font.Bold = False
        Me.TextBox183.Style.Font.Name = "Arial"
        Me.TextBox183.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox183.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox183.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox183.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox183.Value = "D"
        '
        'TextBox164
        '
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox164.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox164.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox164.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox164.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox164.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox164.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox164.Style.Color = System.Drawing.Color.Black
        Me.TextBox164.Style.Font.Bold = False
        Me.TextBox164.Style.Font.Name = "Arial"
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox164.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox164.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "P"
        '
        'TextBox244
        '
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox244.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox244.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox244.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox244.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox244.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox244.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox244.Style.Color = System.Drawing.Color.Black
        Me.TextBox244.Style.Font.Bold = False
        Me.TextBox244.Style.Font.Name = "Arial"
        Me.TextBox244.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox244.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox244.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox244.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox244.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox244.Value = "TPC"
        '
        'txtDisc8
        '
        Me.txtDisc8.Multiline = False
        Me.txtDisc8.Name = "txtDisc8"
        Me.txtDisc8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799999952316284R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtDisc8.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc8.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDisc8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc8.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDisc8.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDisc8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc8.Style.Color = System.Drawing.Color.Black
        Me.txtDisc8.Style.Font.Bold = False
        Me.txtDisc8.Style.Font.Name = "Tahoma"
        Me.txtDisc8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc8.Value = ""
        '
        'TextBox186
        '
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox186.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox186.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox186.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox186.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox186.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox186.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox186.Style.Color = System.Drawing.Color.Black
        Me.TextBox186.Style.Font.Bold = False
        Me.TextBox186.Style.Font.Name = "Arial"
        Me.TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox186.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox186.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox186.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox186.Value = "J"
        '
        'TextBox187
        '
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox187.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox187.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox187.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox187.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.Color = System.Drawing.Color.Black
        Me.TextBox187.Style.Font.Bold = False
        Me.TextBox187.Style.Font.Name = "Arial"
        Me.TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox187.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox187.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox187.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox187.Value = "I"
        '
        'TextBox188
        '
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox188.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox188.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox188.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox188.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox188.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox188.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox188.Style.Color = System.Drawing.Color.Black
        Me.TextBox188.Style.Font.Bold = False
        Me.TextBox188.Style.Font.Name = "Arial"
        Me.TextBox188.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox188.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox188.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox188.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox188.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox188.Value = "M"
        '
        'TextBox189
        '
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox189.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox189.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox189.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox189.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox189.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox189.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox189.Style.Color = System.Drawing.Color.Black
        Me.TextBox189.Style.Font.Bold = False
        Me.TextBox189.Style.Font.Name = "Arial"
        Me.TextBox189.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox189.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox189.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox189.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox189.Value = "D"
        '
        'TextBox29
        '
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox29.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox29.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox29.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.Color = System.Drawing.Color.Black
        Me.TextBox29.Style.Font.Bold = False
        Me.TextBox29.Style.Font.Name = "Arial"
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox29.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox29.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "P"
        '
        'TextBox97
        '
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox97.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox97.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox97.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox97.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox97.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox97.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox97.Style.Color = System.Drawing.Color.Black
        Me.TextBox97.Style.Font.Bold = False
        Me.TextBox97.Style.Font.Name = "Arial"
        Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox97.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox97.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox97.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox97.Value = "TPC"
        '
        'txtDisc9
        '
        Me.txtDisc9.Multiline = False
        Me.txtDisc9.Name = "txtDisc9"
        Me.txtDisc9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtDisc9.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc9.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDisc9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc9.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDisc9.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDisc9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc9.Style.Color = System.Drawing.Color.Black
        Me.txtDisc9.Style.Font.Bold = False
        Me.txtDisc9.Style.Font.Name = "Tahoma"
        Me.txtDisc9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc9.Value = ""
        '
        'TextBox192
        '
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox192.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox192.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox192.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox192.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox192.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox192.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox192.Style.Color = System.Drawing.Color.Black
        Me.TextBox192.Style.Font.Bold = False
        Me.TextBox192.Style.Font.Name = "Arial"
        Me.TextBox192.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox192.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox192.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox192.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox192.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox192.Value = "J"
        '
        'TextBox193
        '
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000006794929504R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox193.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox193.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox193.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox193.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox193.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox193.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox193.Style.Color = System.Drawing.Color.Black
        Me.TextBox193.Style.Font.Bold = False
        Me.TextBox193.Style.Font.Name = "Arial"
        Me.TextBox193.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox193.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox193.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox193.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox193.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox193.Value = "I"
        '
        'TextBox194
        '
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4599999785423279R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox194.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox194.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox194.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox194.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox194.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox194.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox194.Style.Color = System.Drawing.Color.Black
        Me.TextBox194.Style.Font.Bold = False
        Me.TextBox194.Style.Font.Name = "Arial"
        Me.TextBox194.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox194.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox194.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox194.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox194.Value = "M"
        '
        'TextBox195
        '
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox195.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox195.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox195.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox195.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox195.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox195.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox195.Style.Color = System.Drawing.Color.Black
        Me.TextBox195.Style.Font.Bold = False
        Me.TextBox195.Style.Font.Name = "Arial"
        Me.TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox195.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox195.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox195.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox195.Value = "D"
        '
        'TextBox52
        '
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox52.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox52.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox52.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.Color = System.Drawing.Color.Black
        Me.TextBox52.Style.Font.Bold = False
        Me.TextBox52.Style.Font.Name = "Arial"
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox52.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox52.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "P"
        '
        'TextBox172
        '
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox172.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox172.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox172.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox172.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox172.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox172.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox172.Style.Color = System.Drawing.Color.Black
        Me.TextBox172.Style.Font.Bold = False
        Me.TextBox172.Style.Font.Name = "Arial"
        Me.TextBox172.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox172.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox172.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox172.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox172.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox172.Value = "TPC"
        '
        'txtDisc10
        '
        Me.txtDisc10.Multiline = False
        Me.txtDisc10.Name = "txtDisc10"
        Me.txtDisc10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtDisc10.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc10.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDisc10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc10.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDisc10.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDisc10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc10.Style.Color = System.Drawing.Color.Black
        Me.txtDisc10.Style.Font.Bold = False
        Me.txtDisc10.Style.Font.Name = "Tahoma"
        Me.txtDisc10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc10.Value = ""
        '
        'TextBox198
        '
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4599999785423279R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox198.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox198.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox198.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox198.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox198.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox198.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox198.Style.Color = System.Drawing.Color.Black
        Me.TextBox198.Style.Font.Bold = False
        Me.TextBox198.Style.Font.Name = "Arial"
        Me.TextBox198.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox198.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox198.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox198.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox198.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox198.Value = "J"
        '
        'TextBox199
        '
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox199.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox199.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox199.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox199.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox199.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox199.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox199.Style.Color = System.Drawing.Color.Black
        Me.TextBox199.Style.Font.Bold = False
        Me.TextBox199.Style.Font.Name = "Arial"
        Me.TextBox199.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox199.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox199.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox199.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox199.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox199.Value = "I"
        '
        'TextBox200
        '
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox200.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox200.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox200.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox200.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox200.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox200.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox200.Style.Color = System.Drawing.Color.Black
        Me.TextBox200.Style.Font.Bold = False
        Me.TextBox200.Style.Font.Name = "Arial"
        Me.TextBox200.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox200.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox200.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox200.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox200.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox200.Value = "M"
        '
        'TextBox201
        '
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4599999785423279R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox201.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox201.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox201.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox201.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox201.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox201.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox201.Style.Color = System.Drawing.Color.Black
        Me.TextBox201.Style.Font.Bold = False
        Me.TextBox201.Style.Font.Name = "Arial"
        Me.TextBox201.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox201.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox201.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox201.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox201.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox201.Value = "D"
        '
        'TextBox88
        '
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox88.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox88.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox88.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox88.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox88.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox88.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.Color = System.Drawing.Color.Black
        Me.TextBox88.Style.Font.Bold = False
        Me.TextBox88.Style.Font.Name = "Arial"
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox88.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox88.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox88.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.Value = "P"
        '
        'TextBox175
        '
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox175.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox175.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox175.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox175.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox175.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox175.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox175.Style.Color = System.Drawing.Color.Black
        Me.TextBox175.Style.Font.Bold = False
        Me.TextBox175.Style.Font.Name = "Arial"
        Me.TextBox175.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox175.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox175.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox175.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox175.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox175.Value = "TPC"
        '
        'txtDisc11
        '
        Me.txtDisc11.Multiline = False
        Me.txtDisc11.Name = "txtDisc11"
        Me.txtDisc11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtDisc11.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc11.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDisc11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc11.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDisc11.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDisc11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc11.Style.Color = System.Drawing.Color.Black
        Me.txtDisc11.Style.Font.Bold = False
        Me.txtDisc11.Style.Font.Name = "Tahoma"
        Me.txtDisc11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc11.Value = ""
        '
        'TextBox203
        '
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox203.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox203.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox203.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox203.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox203.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox203.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox203.Style.Color = System.Drawing.Color.Black
        Me.TextBox203.Style.Font.Bold = False
        Me.TextBox203.Style.Font.Name = "Arial"
        Me.TextBox203.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox203.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox203.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox203.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox203.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox203.Value = "J"
        '
        'TextBox204
        '
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox204.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox204.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox204.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox204.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox204.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox204.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox204.Style.Color = System.Drawing.Color.Black
        Me.TextBox204.Style.Font.Bold = False
        Me.TextBox204.Style.Font.Name = "Arial"
        Me.TextBox204.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox204.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox204.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox204.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox204.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox204.Value = "I"
        '
        'TextBox206
        '
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox206.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox206.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox206.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox206.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox206.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox206.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox206.Style.Color = System.Drawing.Color.Black
        Me.TextBox206.Style.Font.Bold = False
        Me.TextBox206.Style.Font.Name = "Arial"
        Me.TextBox206.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox206.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox206.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox206.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox206.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox206.Value = "M"
        '
        'TextBox207
        '
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox207.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox207.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox207.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox207.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox207.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox207.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox207.Style.Color = System.Drawing.Color.Black
        Me.TextBox207.Style.Font.Bold = False
        Me.TextBox207.Style.Font.Name = "Arial"
        Me.TextBox207.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox207.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox207.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox207.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox207.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox207.Value = "D"
        '
        'TextBox90
        '
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
    End Sub
End Class
End Namespace
