Namespace Relatorios.Alunos.SEC015
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart5()

        'TextBox192
        Me.TextBox192.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox192.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox192.Value = "= Fields.TipoFormacao5"
        'TextBox188
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox188.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox188.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox188.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox188.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox188.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox188.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox188.Style.Color = System.Drawing.Color.Navy
        Me.TextBox188.Style.Font.Name = "Arial"
        Me.TextBox188.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox188.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox188.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox188.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox188.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox188.Value = "FJ"
        'TextBox190
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox190.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox190.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox190.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox190.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox190.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox190.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox190.Style.Color = System.Drawing.Color.Navy
        Me.TextBox190.Style.Font.Name = "Arial"
        Me.TextBox190.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox190.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox190.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox190.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox190.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox190.Value = "FI"
        'TextBox194
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox194.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox194.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox194.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox194.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox194.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox194.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox194.Style.Color = System.Drawing.Color.Navy
        Me.TextBox194.Style.Font.Name = "Arial"
        Me.TextBox194.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox194.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox194.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox194.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox194.Value = "CF"
        'TextBox198
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox198.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox198.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox198.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox198.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox198.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox198.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox198.Style.Color = System.Drawing.Color.Navy
        Me.TextBox198.Style.Font.Name = "Arial"
        Me.TextBox198.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox198.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox198.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox198.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox198.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox198.Value = "CI"
        'TextBox195
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox195.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox195.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox195.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox195.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox195.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox195.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox195.Style.Color = System.Drawing.Color.Navy
        Me.TextBox195.Style.Font.Name = "Arial"
        Me.TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox195.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox195.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox195.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox195.Value = "AV"
        'TextBox199
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox199.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox199.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox199.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox199.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox199.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox199.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox199.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox199.Style.Color = System.Drawing.Color.Navy
        Me.TextBox199.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox199.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox199.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox199.Value = "= Fields.Disc6"
        'TextBox204
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox204.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox204.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox204.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox204.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox204.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox204.Style.Color = System.Drawing.Color.Navy
        Me.TextBox204.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox204.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox204.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox204.Value = "= Fields.TipoFormacao6"
        'TextBox200
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox200.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox200.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox200.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox200.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox200.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox200.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox200.Style.Color = System.Drawing.Color.Navy
        Me.TextBox200.Style.Font.Name = "Arial"
        Me.TextBox200.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox200.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox200.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox200.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox200.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox200.Value = "FJ"
        'TextBox202
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox202.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox202.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox202.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox202.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox202.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox202.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox202.Style.Color = System.Drawing.Color.Navy
        Me.TextBox202.Style.Font.Name = "Arial"
        Me.TextBox202.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox202.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox202.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox202.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox202.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox202.Value = "FI"
        'TextBox206
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox206.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox206.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox206.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox206.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox206.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox206.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox206.Style.Color = System.Drawing.Color.Navy
        Me.TextBox206.Style.Font.Name = "Arial"
        Me.TextBox206.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox206.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox206.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox206.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox206.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox206.Value = "CF"
        'TextBox207
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox207.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox207.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox207.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox207.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox207.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox207.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox207.Style.Color = System.Drawing.Color.Navy
        Me.TextBox207.Style.Font.Name = "Arial"
        Me.TextBox207.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox207.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox207.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox207.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox207.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox207.Value = "CI"
        'TextBox210
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox210.Style.BackgroundColor = System.Drawing.Color.Silver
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
        Me.TextBox210.Value = "AV"
        'TextBox211
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox211.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox211.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox211.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox211.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox211.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox211.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox211.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox211.Style.Color = System.Drawing.Color.Navy
        Me.TextBox211.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox211.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox211.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox211.Value = "= Fields.Disc7"
        'TextBox216
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox216.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox216.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox216.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox216.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox216.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox216.Style.Color = System.Drawing.Color.Navy
        Me.TextBox216.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox216.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox216.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox216.Value = "= Fields.TipoFormacao7"
        'TextBox212
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox212.Style.BackgroundColor = System.Drawing.Color.Silver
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
        Me.TextBox212.Value = "FJ"
        'TextBox214
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox214.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox214.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox214.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox214.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox214.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox214.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox214.Style.Color = System.Drawing.Color.Navy
        Me.TextBox214.Style.Font.Name = "Arial"
        Me.TextBox214.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox214.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox214.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox214.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox214.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox214.Value = "FI"
        'TextBox218
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox218.Style.BackgroundColor = System.Drawing.Color.Silver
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
        'TextBox219
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox219.Style.BackgroundColor = System.Drawing.Color.Silver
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
        'TextBox222
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox222.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox222.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox222.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox222.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox222.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox222.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox222.Style.Color = System.Drawing.Color.Navy
        Me.TextBox222.Style.Font.Name = "Arial"
        Me.TextBox222.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox222.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox222.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox222.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox222.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox222.Value = "AV"
        'TextBox223
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox223.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox223.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox223.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox223.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox223.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox223.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox223.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox223.Style.Color = System.Drawing.Color.Navy
        Me.TextBox223.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox223.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox223.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox223.Value = "= Fields.Disc8"
        'TextBox228
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox228.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox228.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox228.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox228.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox228.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox228.Style.Color = System.Drawing.Color.Navy
        Me.TextBox228.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox228.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox228.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox228.Value = "= Fields.TipoFormacao8"
        'TextBox226
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox226.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox226.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox226.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox226.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox226.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox226.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox226.Style.Color = System.Drawing.Color.Navy
        Me.TextBox226.Style.Font.Name = "Arial"
        Me.TextBox226.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox226.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox226.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox226.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox226.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox226.Value = "FJ"
        'TextBox231
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox231.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox231.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox231.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox231.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox231.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox231.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox231.Style.Color = System.Drawing.Color.Navy
        Me.TextBox231.Style.Font.Name = "Arial"
        Me.TextBox231.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox231.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox231.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox231.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox231.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox231.Value = "FI"
        'TextBox236
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox236.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox236.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox236.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox236.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox236.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox236.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox236.Style.Color = System.Drawing.Color.Navy
        Me.TextBox236.Style.Font.Name = "Arial"
        Me.TextBox236.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox236.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox236.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox236.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox236.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox236.Value = "CF"
        'TextBox240
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox240.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox240.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox240.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox240.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox240.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox240.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox240.Style.Color = System.Drawing.Color.Navy
        Me.TextBox240.Style.Font.Name = "Arial"
        Me.TextBox240.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox240.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox240.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox240.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox240.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox240.Value = "CI"
        'TextBox244
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox244.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox244.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox244.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox244.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox244.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox244.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox244.Style.Color = System.Drawing.Color.Navy
        Me.TextBox244.Style.Font.Name = "Arial"
        Me.TextBox244.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox244.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox244.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox244.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox244.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox244.Value = "AV"
        'TextBox224
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox224.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox224.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox224.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox224.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox224.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox224.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox224.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox224.Style.Color = System.Drawing.Color.Navy
        Me.TextBox224.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox224.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox224.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox224.Value = "= Fields.Disc9"
        'TextBox238
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox238.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox238.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox238.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox238.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox238.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox238.Style.Color = System.Drawing.Color.Navy
        Me.TextBox238.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox238.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox238.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox238.Value = "= Fields.TipoFormacao9"
        'TextBox239
        Me.TextBox239.Angle = 270.0R
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox239.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox239.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox239.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox239.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox239.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox239.Style.Color = System.Drawing.Color.Navy
        Me.TextBox239.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox239.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox239.Value = "= Fields.TxtProva"
        'TextBox250
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox250.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox250.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox250.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox250.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox250.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox250.Style.Color = System.Drawing.Color.Navy
        Me.TextBox250.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox250.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox250.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox250.Value = "Averbamentos"
        'TextBox254
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8587501049041748R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox254.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox254.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox254.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox254.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox254.Style.Color = System.Drawing.Color.Navy
        Me.TextBox254.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox254.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox254.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox254.Value = "Nº" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Proc."
        'TextBox542
        Me.TextBox542.Name = "TextBox542"
        Me.TextBox542.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox542.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox542.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox542.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox542.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox542.Style.Color = System.Drawing.Color.Navy
        Me.TextBox542.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox542.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox542.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox542.Value = "Nº Matric."
        'TextBox543
        Me.TextBox543.Name = "TextBox543"
        Me.TextBox543.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3050007820129395R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox543.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox543.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox543.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox543.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox543.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox543.Style.Color = System.Drawing.Color.Navy
        Me.TextBox543.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox543.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center

    End Sub

End Class
End Namespace
