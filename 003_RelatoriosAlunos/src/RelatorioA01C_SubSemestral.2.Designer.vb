Namespace Relatorios.Alunos
Partial Class RelatorioA01C_SubSemestral

    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart2()
        Me.TextBox358.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox358.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox358.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox358.Style.Color = System.Drawing.Color.Navy
        Me.TextBox358.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox358.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox358.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox358.Value = "C"
        '
        'TextBox359
        '
        Me.TextBox359.Name = "TextBox359"
        Me.TextBox359.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox359.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox359.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox359.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox359.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox359.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox359.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox359.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox359.Style.Color = System.Drawing.Color.Navy
        Me.TextBox359.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox359.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox359.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox359.Value = "P"
        '
        'TextBox360
        '
        Me.TextBox360.Name = "TextBox360"
        Me.TextBox360.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R))
        Me.TextBox360.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox360.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox360.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox360.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox360.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox360.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox360.Style.Color = System.Drawing.Color.Navy
        Me.TextBox360.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox360.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox360.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox360.Value = "1ºS"
        '
        'TextBox361
        '
        Me.TextBox361.Name = "TextBox361"
        Me.TextBox361.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox361.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox361.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox361.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox361.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox361.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox361.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox361.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox361.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox361.Style.Color = System.Drawing.Color.Navy
        Me.TextBox361.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox361.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox361.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox361.Value = "C"
        '
        'TextBox362
        '
        Me.TextBox362.Name = "TextBox362"
        Me.TextBox362.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox362.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox362.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox362.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox362.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox362.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox362.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox362.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox362.Style.Color = System.Drawing.Color.Navy
        Me.TextBox362.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox362.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox362.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox362.Value = "P"
        '
        'TextBox363
        '
        Me.TextBox363.Name = "TextBox363"
        Me.TextBox363.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8400005102157593R), Telerik.Reporting.Drawing.Unit.Cm(0.3002002537250519R))
        Me.TextBox363.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox363.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox363.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox363.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox363.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox363.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox363.Style.Color = System.Drawing.Color.Navy
        Me.TextBox363.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox363.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox363.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox363.Value = "2ºS"
        '
        'TextBox367
        '
        Me.TextBox367.Name = "TextBox367"
        Me.TextBox367.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6800004243850708R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox367.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox367.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox367.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox367.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox367.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox367.Style.Color = System.Drawing.Color.Navy
        Me.TextBox367.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox367.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox367.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox367.Value = "=Fields.Disciplina4"
        '
        'TextBox368
        '
        Me.TextBox368.Name = "TextBox368"
        Me.TextBox368.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox368.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox368.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox368.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox368.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox368.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox368.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox368.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox368.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox368.Style.Color = System.Drawing.Color.Navy
        Me.TextBox368.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox368.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox368.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox368.Value = "C"
        '
        'TextBox369
        '
        Me.TextBox369.Name = "TextBox369"
        Me.TextBox369.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox369.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox369.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox369.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox369.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox369.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox369.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox369.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox369.Style.Color = System.Drawing.Color.Navy
        Me.TextBox369.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox369.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox369.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox369.Value = "P"
        '
        'TextBox370
        '
        Me.TextBox370.Name = "TextBox370"
        Me.TextBox370.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R))
        Me.TextBox370.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox370.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox370.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox370.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox370.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox370.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox370.Style.Color = System.Drawing.Color.Navy
        Me.TextBox370.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox370.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox370.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox370.Value = "1ºS"
        '
        'TextBox371
        '
        Me.TextBox371.Name = "TextBox371"
        Me.TextBox371.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999977827072144R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox371.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox371.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox371.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox371.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox371.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox371.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox371.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox371.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox371.Style.Color = System.Drawing.Color.Navy
        Me.TextBox371.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox371.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox371.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox371.Value = "C"
        '
        'TextBox372
        '
        Me.TextBox372.Name = "TextBox372"
        Me.TextBox372.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox372.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox372.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox372.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox372.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox372.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox372.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox372.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox372.Style.Color = System.Drawing.Color.Navy
        Me.TextBox372.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox372.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox372.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox372.Value = "P"
        '
        'TextBox373
        '
        Me.TextBox373.Name = "TextBox373"
        Me.TextBox373.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8400000929832458R), Telerik.Reporting.Drawing.Unit.Cm(0.3002002537250519R))
        Me.TextBox373.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox373.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox373.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox373.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox373.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox373.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox373.Style.Color = System.Drawing.Color.Navy
        Me.TextBox373.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox373.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox373.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox373.Value = "2ºS"
        '
        'TextBox377
        '
        Me.TextBox377.Name = "TextBox377"
        Me.TextBox377.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6800000667572021R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox377.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox377.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox377.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox377.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox377.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox377.Style.Color = System.Drawing.Color.Navy
        Me.TextBox377.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox377.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox377.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox377.Value = "=Fields.Disciplina5"
        '
        'TextBox378
        '
        Me.TextBox378.Name = "TextBox378"
        Me.TextBox378.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox378.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox378.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox378.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox378.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox378.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox378.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox378.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox378.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox378.Style.Color = System.Drawing.Color.Navy
        Me.TextBox378.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox378.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox378.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox378.Value = "C"
        '
        'TextBox379
        '
        Me.TextBox379.Name = "TextBox379"
        Me.TextBox379.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999977827072144R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox379.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox379.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox379.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox379.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox379.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox379.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox379.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox379.Style.Color = System.Drawing.Color.Navy
        Me.TextBox379.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox379.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox379.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox379.Value = "P"
        '
        'TextBox380
        '
        Me.TextBox380.Name = "TextBox380"
        Me.TextBox380.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R))
        Me.TextBox380.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox380.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox380.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox380.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox380.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox380.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox380.Style.Color = System.Drawing.Color.Navy
        Me.TextBox380.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox380.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox380.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox380.Value = "1ºS"
        '
        'TextBox381
        '
        Me.TextBox381.Name = "TextBox381"
        Me.TextBox381.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999977827072144R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox381.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox381.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox381.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox381.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox381.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox381.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox381.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox381.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox381.Style.Color = System.Drawing.Color.Navy
        Me.TextBox381.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox381.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox381.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox381.Value = "C"
        '
        'TextBox382
        '
        Me.TextBox382.Name = "TextBox382"
        Me.TextBox382.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999977827072144R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox382.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox382.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox382.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox382.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox382.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox382.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox382.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox382.Style.Color = System.Drawing.Color.Navy
        Me.TextBox382.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox382.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox382.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox382.Value = "P"
        '
        'TextBox383
        '
        Me.TextBox383.Name = "TextBox383"
        Me.TextBox383.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8399997353553772R), Telerik.Reporting.Drawing.Unit.Cm(0.3002002537250519R))
        Me.TextBox383.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox383.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox383.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox383.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox383.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox383.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox383.Style.Color = System.Drawing.Color.Navy
        Me.TextBox383.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox383.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox383.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox383.Value = "2ºS"
        '
        'TextBox387
        '
        Me.TextBox387.Name = "TextBox387"
        Me.TextBox387.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6799993515014648R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox387.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox387.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox387.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox387.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox387.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox387.Style.Color = System.Drawing.Color.Navy
        Me.TextBox387.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox387.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox387.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox387.Value = "=Fields.Disciplina6"
        '
        'TextBox388
        '
        Me.TextBox388.Name = "TextBox388"
        Me.TextBox388.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999977827072144R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox388.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox388.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox388.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox388.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox388.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox388.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox388.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox388.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox388.Style.Color = System.Drawing.Color.Navy
        Me.TextBox388.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox388.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox388.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox388.Value = "C"
        '
        'TextBox389
        '
        Me.TextBox389.Name = "TextBox389"
        Me.TextBox389.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999977827072144R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox389.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox389.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox389.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox389.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox389.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox389.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox389.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox389.Style.Color = System.Drawing.Color.Navy
        Me.TextBox389.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox389.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox389.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox389.Value = "P"
        '
        'TextBox390
        '
        Me.TextBox390.Name = "TextBox390"
        Me.TextBox390.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R))
        Me.TextBox390.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox390.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox390.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox390.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox390.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox390.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox390.Style.Color = System.Drawing.Color.Navy
        Me.TextBox390.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox390.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox390.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox390.Value = "1ºS"
        '
        'TextBox391
        '
        Me.TextBox391.Name = "TextBox391"
        Me.TextBox391.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999977827072144R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox391.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox391.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox391.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox391.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox391.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox391.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox391.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox391.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox391.Style.Color = System.Drawing.Color.Navy
        Me.TextBox391.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox391.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox391.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox391.Value = "C"
        '
        'TextBox392
        '
        Me.TextBox392.Name = "TextBox392"
        Me.TextBox392.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4200001657009125R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox392.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox392.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox392.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox392.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox392.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox392.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox392.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox392.Style.Color = System.Drawing.Color.Navy
        Me.TextBox392.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox392.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox392.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox392.Value = "P"
        '
        'TextBox393
        '
        Me.TextBox393.Name = "TextBox393"
        Me.TextBox393.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8400000333786011R), Telerik.Reporting.Drawing.Unit.Cm(0.3002002537250519R))
        Me.TextBox393.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox393.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox393.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox393.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox393.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox393.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox393.Style.Color = System.Drawing.Color.Navy
        Me.TextBox393.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox393.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox393.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox393.Value = "2ºS"
        '
        'TextBox397
        '
        Me.TextBox397.Name = "TextBox397"
        Me.TextBox397.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6799989938735962R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox397.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox397.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox397.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox397.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox397.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox397.Style.Color = System.Drawing.Color.Navy
        Me.TextBox397.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox397.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox397.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox397.Value = "=Fields.Disciplina7"
        '
        'TextBox398
        '
        Me.TextBox398.Name = "TextBox398"
        Me.TextBox398.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4199999272823334R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox398.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox398.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox398.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox398.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox398.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox398.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox398.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox398.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox398.Style.Color = System.Drawing.Color.Navy
        Me.TextBox398.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox398.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox398.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox398.Value = "C"
        '
        'TextBox399
        '
        Me.TextBox399.Name = "TextBox399"
        Me.TextBox399.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4200001657009125R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox399.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox399.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox399.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox399.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox399.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox399.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox399.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox399.Style.Color = System.Drawing.Color.Navy
        Me.TextBox399.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox399.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox399.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox399.Value = "P"
        '
        'TextBox400
        '
        Me.TextBox400.Name = "TextBox400"
        Me.TextBox400.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox400.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox400.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox400.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox400.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox400.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox400.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox400.Style.Color = System.Drawing.Color.Navy
        Me.TextBox400.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox400.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox400.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox400.Value = "1ºS"
        '
        'TextBox401
        '
        Me.TextBox401.Name = "TextBox401"
        Me.TextBox401.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4200001657009125R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox401.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox401.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox401.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox401.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox401.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox401.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox401.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox401.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox401.Style.Color = System.Drawing.Color.Navy
        Me.TextBox401.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox401.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox401.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox401.Value = "C"
        '
        'TextBox402
        '
        Me.TextBox402.Name = "TextBox402"
        Me.TextBox402.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4200001657009125R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox402.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox402.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox402.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox402.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox402.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox402.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox402.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox402.Style.Color = System.Drawing.Color.Navy
        Me.TextBox402.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox402.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox402.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox402.Value = "P"
        '
        'TextBox403
        '
        Me.TextBox403.Name = "TextBox403"
        Me.TextBox403.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8400003910064697R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001311302185R))
        Me.TextBox403.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox403.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox403.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox403.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox403.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox403.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox403.Style.Color = System.Drawing.Color.Navy
        Me.TextBox403.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox403.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox403.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox403.Value = "2ºS"
        '
        'TextBox407
        '
        Me.TextBox407.Name = "TextBox407"
    End Sub

End Class
End Namespace
