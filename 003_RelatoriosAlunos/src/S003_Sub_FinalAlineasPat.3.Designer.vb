Namespace Relatorios.Alunos
Partial Class S003_Sub_FinalAlineasPat
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart3()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox211
        '
        Me.TextBox211.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox211.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox211.Style.Color = System.Drawing.Color.Navy
        Me.TextBox211.Style.Font.Bold = True
        Me.TextBox211.Style.Font.Name = "Arial"
        Me.TextBox211.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox211.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox211.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox211.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox211.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox211.Value = "CF"
        '
        'TextBox212
        '
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox212.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox212.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox212.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox212.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox212.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox212.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox212.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox212.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox212.Style.Color = System.Drawing.Color.Navy
        Me.TextBox212.Style.Font.Bold = True
        Me.TextBox212.Style.Font.Name = "Arial"
        Me.TextBox212.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox212.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox212.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox212.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox212.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox212.Value = "CIF"
        '
        'TextBox213
        '
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox213.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox213.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox213.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox213.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox213.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox213.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox213.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox213.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox213.Style.Color = System.Drawing.Color.Navy
        Me.TextBox213.Style.Font.Bold = True
        Me.TextBox213.Style.Font.Name = "Arial"
        Me.TextBox213.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox213.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox213.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox213.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox213.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox213.Value = "AV"
        '
        'TextBox100
        '
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox100.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox100.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox100.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox100.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox100.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox100.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox100.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.Color = System.Drawing.Color.Navy
        Me.TextBox100.Style.Font.Bold = False
        Me.TextBox100.Style.Font.Name = "Arial"
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox100.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox100.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.Value = "AL"
        '
        'TextBox214
        '
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6399996280670166R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox214.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox214.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox214.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox214.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox214.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox214.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox214.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox214.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox214.Style.Color = System.Drawing.Color.Navy
        Me.TextBox214.Style.Font.Bold = False
        Me.TextBox214.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox214.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox214.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox214.Value = "= Fields.Disc6"
        '
        'TextBox215
        '
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6399996280670166R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox215.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox215.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox215.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox215.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox215.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox215.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox215.Style.Color = System.Drawing.Color.Navy
        Me.TextBox215.Style.Font.Bold = False
        Me.TextBox215.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox215.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox215.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox215.Value = "= Fields.TipoFormacao6"
        '
        'TextBox216
        '
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox216.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox216.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox216.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox216.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox216.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox216.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox216.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox216.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox216.Style.Color = System.Drawing.Color.Navy
        Me.TextBox216.Style.Font.Bold = False
        Me.TextBox216.Style.Font.Name = "Arial"
        Me.TextBox216.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox216.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox216.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox216.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox216.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox216.Value = "FJ"
        '
        'TextBox217
        '
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox217.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox217.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox217.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox217.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox217.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox217.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox217.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox217.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox217.Style.Color = System.Drawing.Color.Navy
        Me.TextBox217.Style.Font.Bold = False
        Me.TextBox217.Style.Font.Name = "Arial"
        Me.TextBox217.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox217.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox217.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox217.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox217.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox217.Value = "FI"
        '
        'TextBox218
        '
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox218.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox218.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox218.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox218.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox218.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox218.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox218.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox218.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox218.Style.Color = System.Drawing.Color.Navy
        Me.TextBox218.Style.Font.Bold = True
        Me.TextBox218.Style.Font.Name = "Arial"
        Me.TextBox218.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox218.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox218.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox218.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox218.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox218.Value = "CF"
        '
        'TextBox219
        '
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4599999785423279R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox219.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox219.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox219.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox219.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox219.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox219.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox219.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox219.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox219.Style.Color = System.Drawing.Color.Navy
        Me.TextBox219.Style.Font.Bold = True
        Me.TextBox219.Style.Font.Name = "Arial"
        Me.TextBox219.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox219.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox219.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox219.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox219.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox219.Value = "CIF"
        '
        'TextBox220
        '
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000006794929504R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox220.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox220.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox220.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox220.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox220.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox220.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox220.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox220.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox220.Style.Color = System.Drawing.Color.Navy
        Me.TextBox220.Style.Font.Bold = True
        Me.TextBox220.Style.Font.Name = "Arial"
        Me.TextBox220.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox220.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox220.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox220.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox220.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox220.Value = "AV"
        '
        'TextBox223
        '
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox223.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox223.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox223.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox223.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox223.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox223.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox223.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox223.Style.Color = System.Drawing.Color.Navy
        Me.TextBox223.Style.Font.Bold = False
        Me.TextBox223.Style.Font.Name = "Arial"
        Me.TextBox223.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox223.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox223.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox223.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox223.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox223.Value = "AL"
        '
        'TextBox221
        '
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6399998664855957R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox221.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox221.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox221.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox221.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox221.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox221.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox221.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox221.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox221.Style.Color = System.Drawing.Color.Navy
        Me.TextBox221.Style.Font.Bold = False
        Me.TextBox221.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox221.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox221.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox221.Value = "= Fields.Disc7"
        '
        'TextBox222
        '
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6399998664855957R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox222.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox222.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox222.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox222.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox222.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox222.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox222.Style.Color = System.Drawing.Color.Navy
        Me.TextBox222.Style.Font.Bold = False
        Me.TextBox222.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox222.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox222.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox222.Value = "= Fields.TipoFormacao7"
        '
        'TextBox239
        '
        Me.TextBox239.Angle = 0.0R
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499996185302734R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.TextBox239.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox239.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox239.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox239.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox239.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox239.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox239.Style.Color = System.Drawing.Color.Navy
        Me.TextBox239.Style.Font.Bold = False
        Me.TextBox239.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox239.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox239.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox239.Value = "= Fields.TxtProva"
        '
        'TextBox250
        '
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5999984741210938R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.TextBox250.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox250.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox250.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox250.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox250.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox250.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox250.Style.Color = System.Drawing.Color.Navy
        Me.TextBox250.Style.Font.Bold = False
        Me.TextBox250.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox250.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox250.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox250.Value = "Averbamentos"
        '
        'TextBox254
        '
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9500000476837158R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.TextBox254.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox254.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox254.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox254.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox254.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox254.Style.Color = System.Drawing.Color.Navy
        Me.TextBox254.Style.Font.Bold = False
        Me.TextBox254.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox254.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox254.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox254.Value = "Nº" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Proc."
        '
        'grpFooterFinalAlineasPAT
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraEstatistica", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule1.Style.Visible = False
        Me.grpFooterFinalAlineasPAT.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.grpFooterFinalAlineasPAT.Height = Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R)
        Me.grpFooterFinalAlineasPAT.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table3})
        Me.grpFooterFinalAlineasPAT.KeepTogether = False
        Me.grpFooterFinalAlineasPAT.Name = "grpFooterFinalAlineasPAT"
        Me.grpFooterFinalAlineasPAT.Style.Visible = True
        '
        'Table3
        '
        Me.Table3.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Niveis"))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.989999771118164R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.642315149307251R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.6403369903564453R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.6399998664855957R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.6404905319213867R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.629746913909912R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.640275239944458R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.6298751831054688R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R)))
        Me.Table3.Body.SetCellContent(0, 0, Me.TextBox101)
        Me.Table3.Body.SetCellContent(0, 1, Me.TextBox102)
        Me.Table3.Body.SetCellContent(0, 2, Me.TextBox103)
        Me.Table3.Body.SetCellContent(0, 3, Me.TextBox104)
        Me.Table3.Body.SetCellContent(0, 4, Me.TextBox105)
        Me.Table3.Body.SetCellContent(0, 5, Me.TextBox106)
        Me.Table3.Body.SetCellContent(0, 6, Me.TextBox107)
        Me.Table3.Body.SetCellContent(0, 7, Me.TextBox116)
        tableGroup1.ReportItem = Me.TextBox117
        tableGroup2.ReportItem = Me.TextBox118
        tableGroup3.ReportItem = Me.TextBox119
        tableGroup4.Name = "Group1"
        tableGroup4.ReportItem = Me.TextBox120
        tableGroup5.Name = "Group2"
        tableGroup5.ReportItem = Me.TextBox122
        tableGroup6.Name = "Group3"
        tableGroup6.ReportItem = Me.TextBox123
        tableGroup7.Name = "Group4"
        tableGroup7.ReportItem = Me.TextBox127
        tableGroup8.Name = "Group8"
        tableGroup8.ReportItem = Me.TextBox228
        Me.Table3.ColumnGroups.Add(tableGroup1)
        Me.Table3.ColumnGroups.Add(tableGroup2)
        Me.Table3.ColumnGroups.Add(tableGroup3)
        Me.Table3.ColumnGroups.Add(tableGroup4)
        Me.Table3.ColumnGroups.Add(tableGroup5)
        Me.Table3.ColumnGroups.Add(tableGroup6)
        Me.Table3.ColumnGroups.Add(tableGroup7)
        Me.Table3.ColumnGroups.Add(tableGroup8)
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraEstatistica", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule2.Style.Visible = False
        Me.Table3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox101, Me.TextBox102, Me.TextBox103, Me.TextBox104, Me.TextBox105, Me.TextBox106, Me.TextBox107, Me.TextBox116, Me.TextBox117, Me.TextBox118, Me.TextBox119, Me.TextBox120, Me.TextBox122, Me.TextBox123, Me.TextBox127, Me.TextBox228})
        Me.Table3.KeepTogether = True
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9762545824050903R), Telerik.Reporting.Drawing.Unit.Cm(0.29989930987358093R))
        Me.Table3.Name = "Table3"
        tableGroup9.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup9.Name = "DetailGroup"
        Me.Table3.RowGroups.Add(tableGroup9)
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(23.453041076660156R), Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R))
        '
        'TextBox101
        '
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= IIF(Fields.PintaNivel, True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule3.Style.Color = System.Drawing.Color.Navy
        formattingRule3.Style.Font.Bold = True
        Me.TextBox101.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.990000247955322R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox101.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox101.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.Font.Bold = False
        Me.TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox101.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox101.Value = "= Fields.Niveis"
        '
        'TextBox102
        '
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= IIF(Fields.PintaValores, True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule4.Style.Color = System.Drawing.Color.Navy
        Me.TextBox102.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.642315626144409R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox102.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox102.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox102.Style.Font.Bold = False
        Me.TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox102.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox102.Value = "= Fields.Disc1"
        '
        'TextBox103
        '
        Me.TextBox103.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6403372287750244R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox103.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox103.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox103.Style.Font.Bold = False
        Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox103.Value = "= Fields.Disc2"
        '
        'TextBox104
        '
        Me.TextBox104.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.640000104904175R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox104.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox104.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox104.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox104.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox104.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox104.Style.Font.Bold = False
        Me.TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox104.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox104.StyleName = ""
        Me.TextBox104.Value = "= Fields.Disc3"
        '
        'TextBox105
        '
        Me.TextBox105.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.640491008758545R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox105.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox105.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox105.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox105.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox105.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox105.Style.Font.Bold = False
        Me.TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox105.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox105.StyleName = ""
        Me.TextBox105.Value = "= Fields.Disc4"
        '
        'TextBox106
        '
        Me.TextBox106.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.629747152328491R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox106.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox106.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox106.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox106.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox106.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox106.Style.Font.Bold = False
        Me.TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox106.StyleName = ""
        Me.TextBox106.Value = "= Fields.Disc5"
        '
        'TextBox107
        '
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= IIF(Fields.PintaValores, True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox107.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.640275478363037R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox107.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox107.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox107.Style.Font.Bold = False
        Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox107.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox107.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox107.StyleName = ""
        Me.TextBox107.Value = "= Fields.Disc6"
        '
        'TextBox116
        '
        Me.TextBox116.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.629875421524048R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox116.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox116.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox116.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox116.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox116.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox116.Style.Font.Bold = False
        Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    End Sub
End Class
End Namespace
