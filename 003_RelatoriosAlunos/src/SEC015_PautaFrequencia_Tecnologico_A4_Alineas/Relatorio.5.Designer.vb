Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart5()
        '
        'TextBox209
        '
        Me.TextBox209.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox209.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox209.Style.Color = System.Drawing.Color.Navy
        Me.TextBox209.Style.Font.Name = "Arial"
        Me.TextBox209.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox209.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox209.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox209.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox209.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox209.Value = "FJ"
        '
        'TextBox210
        '
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox210.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox210.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox210.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox210.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox210.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox210.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox210.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox210.Style.Color = System.Drawing.Color.Navy
        Me.TextBox210.Style.Font.Name = "Arial"
        Me.TextBox210.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox210.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox210.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox210.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox210.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox210.Value = "FI"
        '
        'TextBox211
        '
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox211.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox211.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox211.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox211.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox211.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox211.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox211.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox211.Style.Color = System.Drawing.Color.Navy
        Me.TextBox211.Style.Font.Name = "Arial"
        Me.TextBox211.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox211.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox211.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox211.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox211.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox211.Value = "CF"
        '
        'TextBox212
        '
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox212.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox212.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox212.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox212.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox212.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox212.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox212.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox212.Style.Color = System.Drawing.Color.Navy
        Me.TextBox212.Style.Font.Name = "Arial"
        Me.TextBox212.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox212.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox212.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox212.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox212.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox212.Value = "CI"
        '
        'TextBox213
        '
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox213.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox213.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox213.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox213.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox213.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox213.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox213.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox213.Style.Color = System.Drawing.Color.Navy
        Me.TextBox213.Style.Font.Name = "Arial"
        Me.TextBox213.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox213.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox213.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox213.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox213.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox213.Value = "AV"
        '
        'TextBox144
        '
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox144.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox144.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox144.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox144.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox144.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox144.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox144.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox144.Style.Color = System.Drawing.Color.Navy
        Me.TextBox144.Style.Font.Name = "Arial"
        Me.TextBox144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox144.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox144.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox144.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox144.Value = "AL"
        '
        'TextBox214
        '
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000005722045898R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox214.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox214.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox214.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox214.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox214.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox214.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox214.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox214.Style.Color = System.Drawing.Color.Navy
        Me.TextBox214.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox214.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox214.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox214.Value = "= Fields.Disc6"
        '
        'TextBox215
        '
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000005722045898R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox215.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox215.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox215.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox215.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox215.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox215.Style.Color = System.Drawing.Color.Navy
        Me.TextBox215.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox215.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox215.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox215.Value = "= Fields.TipoFormacao6"
        '
        'TextBox216
        '
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox216.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox216.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox216.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox216.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox216.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox216.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox216.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox216.Style.Color = System.Drawing.Color.Navy
        Me.TextBox216.Style.Font.Name = "Arial"
        Me.TextBox216.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox216.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox216.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox216.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox216.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox216.Value = "FJ"
        '
        'TextBox217
        '
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox217.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox217.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox217.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox217.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox217.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox217.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox217.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox217.Style.Color = System.Drawing.Color.Navy
        Me.TextBox217.Style.Font.Name = "Arial"
        Me.TextBox217.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox217.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox217.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox217.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox217.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox217.Value = "FI"
        '
        'TextBox218
        '
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox218.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox218.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox218.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox218.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox218.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox218.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox218.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox218.Style.Color = System.Drawing.Color.Navy
        Me.TextBox218.Style.Font.Name = "Arial"
        Me.TextBox218.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox218.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox218.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox218.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox218.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox218.Value = "CF"
        '
        'TextBox219
        '
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox219.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox219.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox219.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox219.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox219.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox219.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox219.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox219.Style.Color = System.Drawing.Color.Navy
        Me.TextBox219.Style.Font.Name = "Arial"
        Me.TextBox219.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox219.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox219.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox219.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox219.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox219.Value = "CI"
        '
        'TextBox220
        '
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox220.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox220.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox220.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox220.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox220.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox220.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox220.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox220.Style.Color = System.Drawing.Color.Navy
        Me.TextBox220.Style.Font.Name = "Arial"
        Me.TextBox220.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox220.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox220.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox220.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox220.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox220.Value = "AV"
        '
        'TextBox223
        '
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox223.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox223.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox223.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox223.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox223.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox223.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox223.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox223.Style.Color = System.Drawing.Color.Navy
        Me.TextBox223.Style.Font.Name = "Arial"
        Me.TextBox223.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox223.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox223.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox223.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox223.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox223.Value = "AL"
        '
        'TextBox221
        '
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999993801116943R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox221.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox221.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox221.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox221.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox221.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox221.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox221.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox221.Style.Color = System.Drawing.Color.Navy
        Me.TextBox221.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox221.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox221.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox221.Value = "= Fields.Disc7"
        '
        'TextBox222
        '
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox222.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox222.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox222.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox222.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox222.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox222.Style.Color = System.Drawing.Color.Navy
        Me.TextBox222.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox222.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox222.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox222.Value = "= Fields.TipoFormacao7"
        '
        'TextBox239
        '
        Me.TextBox239.Angle = 270.0R
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox239.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox239.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox239.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox239.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox239.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox239.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox239.Style.Color = System.Drawing.Color.Navy
        Me.TextBox239.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox239.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox239.Value = "= Fields.TxtProva"
        '
        'TextBox250
        '
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox250.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox250.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox250.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox250.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox250.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox250.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox250.Style.Color = System.Drawing.Color.Navy
        Me.TextBox250.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox250.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox250.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox250.Value = "Averbamentos"
        '
        'TextBox254
        '
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.85875010490417481R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox254.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox254.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox254.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox254.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox254.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox254.Style.Color = System.Drawing.Color.Navy
        Me.TextBox254.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox254.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox254.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox254.Value = "Nº" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Proc."
        '
        'TextBox499
        '
        Me.TextBox499.Name = "TextBox499"
        Me.TextBox499.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox499.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox499.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox499.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox499.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox499.Style.Color = System.Drawing.Color.Navy
        Me.TextBox499.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox499.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox499.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox499.Value = "Nº Matric."
        '
        'TextBox500
        '
        Me.TextBox500.Name = "TextBox500"
        Me.TextBox500.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5220861434936523R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox500.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox500.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox500.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox500.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox500.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox500.Style.Color = System.Drawing.Color.Navy
        Me.TextBox500.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox500.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox500.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox500.Value = "Nome"
        '
        'TextBox501
        '
        Me.TextBox501.Name = "TextBox501"
        Me.TextBox501.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox501.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox501.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox501.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox501.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox501.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox501.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox501.Style.Color = System.Drawing.Color.Navy
        Me.TextBox501.Style.Font.Name = "Arial"
        Me.TextBox501.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox501.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox501.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox501.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox501.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox501.Value = "FJ"
        '
        'TextBox502
        '
        Me.TextBox502.Name = "TextBox502"
        Me.TextBox502.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox502.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox502.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox502.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox502.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox502.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox502.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox502.Style.Color = System.Drawing.Color.Navy
        Me.TextBox502.Style.Font.Name = "Arial"
        Me.TextBox502.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox502.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox502.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox502.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox502.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox502.Value = "FI"
        '
        'TextBox503
        '
        Me.TextBox503.Name = "TextBox503"
        Me.TextBox503.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox503.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox503.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox503.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox503.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox503.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox503.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox503.Style.Color = System.Drawing.Color.Navy
        Me.TextBox503.Style.Font.Name = "Arial"
        Me.TextBox503.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox503.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox503.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox503.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox503.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox503.Value = "CF"
        '
        'TextBox504
        '
        Me.TextBox504.Name = "TextBox504"
        Me.TextBox504.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox504.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox504.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox504.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox504.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox504.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox504.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox504.Style.Color = System.Drawing.Color.Navy
        Me.TextBox504.Style.Font.Name = "Arial"
        Me.TextBox504.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox504.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox504.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox504.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox504.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox504.Value = "CI"
        '
        'TextBox505
        '
        Me.TextBox505.Name = "TextBox505"
        Me.TextBox505.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox505.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox505.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox505.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox505.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox505.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox505.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox505.Style.Color = System.Drawing.Color.Navy
        Me.TextBox505.Style.Font.Name = "Arial"
        Me.TextBox505.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox505.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox505.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox505.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox505.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox505.Value = "AV"
        '
        'TextBox506
        '
        Me.TextBox506.Name = "TextBox506"
        Me.TextBox506.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox506.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox506.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox506.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox506.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox506.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox506.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox506.Style.Color = System.Drawing.Color.Navy
        Me.TextBox506.Style.Font.Name = "Arial"
        Me.TextBox506.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox506.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox506.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox506.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox506.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox506.Value = "AL"
        '
        'TextBox507
        '
        Me.TextBox507.Name = "TextBox507"
        Me.TextBox507.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox507.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox507.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox507.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox507.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox507.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox507.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox507.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox507.Style.Color = System.Drawing.Color.Navy
        Me.TextBox507.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox507.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox507.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox507.Value = "= Fields.Disc1"
        '
        'TextBox508
        '
        Me.TextBox508.Name = "TextBox508"
        Me.TextBox508.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox508.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox508.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox508.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox508.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox508.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox508.Style.Color = System.Drawing.Color.Navy
        Me.TextBox508.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox508.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox508.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox508.Value = "= Fields.TipoFormacao1"
        '
        'TextBox509
        '
        Me.TextBox509.Name = "TextBox509"
        Me.TextBox509.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox509.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox509.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox509.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox509.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox509.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox509.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox509.Style.Color = System.Drawing.Color.Navy
        Me.TextBox509.Style.Font.Name = "Arial"
        Me.TextBox509.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox509.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox509.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox509.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox509.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox509.Value = "FJ"
        '
        'TextBox510
        '
        Me.TextBox510.Name = "TextBox510"
        Me.TextBox510.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox510.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox510.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox510.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox510.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox510.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox510.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox510.Style.Color = System.Drawing.Color.Navy
        Me.TextBox510.Style.Font.Name = "Arial"
        Me.TextBox510.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox510.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox510.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox510.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox510.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox510.Value = "FI"
        '
        'TextBox511
        '
        Me.TextBox511.Name = "TextBox511"
        Me.TextBox511.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox511.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox511.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox511.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox511.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox511.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox511.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox511.Style.Color = System.Drawing.Color.Navy
        Me.TextBox511.Style.Font.Name = "Arial"
        Me.TextBox511.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox511.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox511.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox511.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox511.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox511.Value = "CF"
        '
        'TextBox512
        '
        Me.TextBox512.Name = "TextBox512"
        Me.TextBox512.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))

    End Sub

End Class
End Namespace
