Namespace Relatorios.Alunos.EB15_sub2
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart2()
        '
        'txtAno3
        ' 
        Me.txtAno3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAno3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAno3.StyleName = ""
        Me.txtAno3.Value = ""
        '
        'txtAnoEscolar3
        ' 
        Me.txtAnoEscolar3.Name = "txtAnoEscolar3"
        Me.txtAnoEscolar3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.25R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.txtAnoEscolar3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoEscolar3.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAnoEscolar3.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAnoEscolar3.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAnoEscolar3.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAnoEscolar3.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoEscolar3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAnoEscolar3.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoEscolar3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAnoEscolar3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoEscolar3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoEscolar3.StyleName = ""
        Me.txtAnoEscolar3.Value = ""
        '
        'TextBox115
        ' 
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox115.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox115.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox115.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox115.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox115.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox115.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox115.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox115.Style.Color = System.Drawing.Color.Navy
        Me.TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox115.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox115.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox115.Value = "1ºP"
        '
        'TextBox113
        ' 
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox113.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox113.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox113.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox113.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox113.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox113.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox113.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox113.Style.Color = System.Drawing.Color.Navy
        Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox113.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox113.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox113.Value = "2ºP"
        '
        'TextBox111
        ' 
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499999403953552R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox111.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox111.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox111.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox111.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox111.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox111.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox111.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox111.Style.Color = System.Drawing.Color.Navy
        Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox111.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox111.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox111.Value = "3ºP"
        '
        'TextBox109
        ' 
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox109.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox109.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox109.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox109.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox109.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox109.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox109.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.Color = System.Drawing.Color.Navy
        Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox109.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox109.Value = "CE1"
        '
        'TextBox107
        ' 
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox107.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox107.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox107.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox107.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox107.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox107.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox107.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.Color = System.Drawing.Color.Navy
        Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox107.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox107.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox107.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox107.Value = "CE2"
        '
        'TextBox105
        ' 
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox105.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox105.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox105.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox105.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox105.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox105.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox105.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox105.Style.Color = System.Drawing.Color.Navy
        Me.TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox105.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox105.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox105.Value = "CF"
        '
        'TextBox103
        ' 
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox103.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox103.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox103.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox103.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox103.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox103.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox103.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.Color = System.Drawing.Color.Navy
        Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox103.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox103.Value = "FT"
        '
        'txtAno4
        ' 
        Me.txtAno4.Name = "txtAno4"
        Me.txtAno4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.250000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.txtAno4.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAno4.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAno4.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAno4.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAno4.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtAno4.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAno4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAno4.Style.Color = System.Drawing.Color.Navy
        Me.txtAno4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAno4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAno4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAno4.StyleName = ""
        Me.txtAno4.Value = ""
        '
        'txtAnoEscolar4
        ' 
        Me.txtAnoEscolar4.Name = "txtAnoEscolar4"
        Me.txtAnoEscolar4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.250000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.txtAnoEscolar4.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoEscolar4.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAnoEscolar4.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAnoEscolar4.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAnoEscolar4.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoEscolar4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAnoEscolar4.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoEscolar4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAnoEscolar4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoEscolar4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoEscolar4.StyleName = ""
        Me.txtAnoEscolar4.Value = ""
        '
        'TextBox50
        ' 
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.659999370574951R), Telerik.Reporting.Drawing.Unit.Cm(1.700000286102295R))
        Me.TextBox50.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox50.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox50.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox50.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox50.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox50.Style.Color = System.Drawing.Color.Navy
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.StyleName = ""
        Me.TextBox50.Value = "Disciplina"
        '
        'TextBox51
        ' 
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox51.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox51.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox51.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox51.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox51.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.Color = System.Drawing.Color.Navy
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox51.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.Value = "1ºP"
        '
        'TextBox52
        ' 
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox52.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox52.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox52.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox52.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.Color = System.Drawing.Color.Navy
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox52.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "2ºP"
        '
        'TextBox53
        ' 
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox53.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox53.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox53.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox53.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox53.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.Color = System.Drawing.Color.Navy
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox53.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.Value = "3ºP"
        '
        'TextBox54
        ' 
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox54.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox54.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox54.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox54.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox54.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox54.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.Color = System.Drawing.Color.Navy
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox54.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = "CE1"
        '
        'TextBox55
        ' 
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox55.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox55.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox55.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox55.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox55.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.Color = System.Drawing.Color.Navy
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox55.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.Value = "CE2"
        '
        'TextBox56
        ' 
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox56.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox56.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox56.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox56.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox56.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox56.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox56.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.Color = System.Drawing.Color.Navy
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox56.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.Value = "CF"
        '
        'TextBox57
        ' 
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox57.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox57.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox57.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox57.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox57.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.Color = System.Drawing.Color.Navy
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox57.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.Value = "FT"
        '
        'txtAno5
        ' 
        Me.txtAno5.Name = "txtAno5"
        Me.txtAno5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.25R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.txtAno5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAno5.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAno5.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtAno5.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAno5.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAno5.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtAno5.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAno5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAno5.Style.Color = System.Drawing.Color.Navy
        Me.txtAno5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAno5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAno5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAno5.StyleName = ""
        Me.txtAno5.Value = ""
        '
        'txtAnoEscolar5
        ' 
        Me.txtAnoEscolar5.Name = "txtAnoEscolar5"
        Me.txtAnoEscolar5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.25R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.txtAnoEscolar5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoEscolar5.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAnoEscolar5.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAnoEscolar5.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAnoEscolar5.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAnoEscolar5.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoEscolar5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAnoEscolar5.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoEscolar5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAnoEscolar5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoEscolar5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoEscolar5.StyleName = ""
        Me.txtAnoEscolar5.Value = ""
        '
        'TextBox60
        ' 
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox60.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox60.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox60.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox60.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox60.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox60.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox60.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.Color = System.Drawing.Color.Navy
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox60.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "1ºP"
        '
        'TextBox61
        ' 
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox61.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox61.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox61.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox61.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox61.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.Color = System.Drawing.Color.Navy
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox61.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.Value = "2ºP"
        '
        'TextBox62
        ' 
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox62.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox62.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox62.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox62.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox62.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.Color = System.Drawing.Color.Navy
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox62.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.Value = "3ºP"
        '
        'TextBox63
        ' 
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox63.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox63.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox63.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox63.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox63.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.Color = System.Drawing.Color.Navy
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox63.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.Value = "CE1"
        '
        'TextBox64
        ' 
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox64.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox64.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox64.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox64.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox64.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox64.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.Color = System.Drawing.Color.Navy
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox64.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.Value = "CE2"
        '
        'TextBox65
        ' 
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox65.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox65.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox65.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox65.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox65.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox65.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox65.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.Color = System.Drawing.Color.Navy
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox65.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox65.Value = "CF"
        '
        'TextBox66
        ' 
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox66.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox66.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox66.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox66.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox66.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.Color = System.Drawing.Color.Navy
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox66.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "FT"
        '
        'txtAno6
        ' 
        Me.txtAno6.Name = "txtAno6"
        Me.txtAno6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.250000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.txtAno6.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAno6.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtAno6.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAno6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAno6.Style.Color = System.Drawing.Color.Navy
        Me.txtAno6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAno6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAno6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAno6.StyleName = ""
        Me.txtAno6.Value = ""
        '
        'txtAnoEscolar6
        ' 
        Me.txtAnoEscolar6.Name = "txtAnoEscolar6"
        Me.txtAnoEscolar6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.250000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.txtAnoEscolar6.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoEscolar6.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAnoEscolar6.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAnoEscolar6.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAnoEscolar6.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAnoEscolar6.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoEscolar6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAnoEscolar6.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoEscolar6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAnoEscolar6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoEscolar6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoEscolar6.StyleName = ""
        Me.txtAnoEscolar6.Value = ""
        '
        'TextBox97
        ' 
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox97.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox97.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox97.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox97.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox97.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox97.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox97.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox97.Style.Color = System.Drawing.Color.Navy
        Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox97.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox97.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox97.Value = "1ºP"
        '
        'TextBox119
        ' 
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox119.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox119.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox119.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox119.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox119.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox119.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox119.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.Color = System.Drawing.Color.Navy
        Me.TextBox119.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox119.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox119.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox119.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox119.Value = "2ºP"
        '
        'TextBox121
        ' 
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox121.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox121.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox121.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox121.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox121.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox121.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox121.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox121.Style.Color = System.Drawing.Color.Navy
    End Sub
End Class
End Namespace
