Namespace Relatorios.Alunos
Partial Public Class RelatorioA01C_SubSemestral
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart4()
        'Me.TextBox469
        Me.TextBox469.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox469.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox469.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox469.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox469.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox469.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox469.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox469.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox469.Style.Color = System.Drawing.Color.Navy
        Me.TextBox469.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox469.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox469.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox469.Value = "P"
        '
        'TextBox470
        '
        Me.TextBox470.Name = "TextBox470"
        Me.TextBox470.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R))
        Me.TextBox470.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox470.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox470.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox470.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox470.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox470.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox470.Style.Color = System.Drawing.Color.Navy
        Me.TextBox470.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox470.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox470.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox470.Value = "1ºS"
        '
        'TextBox471
        '
        Me.TextBox471.Name = "TextBox471"
        Me.TextBox471.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox471.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox471.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox471.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox471.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox471.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox471.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox471.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox471.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox471.Style.Color = System.Drawing.Color.Navy
        Me.TextBox471.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox471.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox471.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox471.Value = "C"
        '
        'TextBox472
        '
        Me.TextBox472.Name = "TextBox472"
        Me.TextBox472.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4199994206428528R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox472.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox472.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox472.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox472.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox472.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox472.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox472.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox472.Style.Color = System.Drawing.Color.Navy
        Me.TextBox472.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox472.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox472.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox472.Value = "P"
        '
        'TextBox473
        '
        Me.TextBox473.Name = "TextBox473"
        Me.TextBox473.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8399997353553772R), Telerik.Reporting.Drawing.Unit.Cm(0.3002002537250519R))
        Me.TextBox473.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox473.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox473.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox473.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox473.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox473.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox473.Style.Color = System.Drawing.Color.Navy
        Me.TextBox473.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox473.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox473.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox473.Value = "2ºS"
        '
        'TextBox474
        '
        Me.TextBox474.Name = "TextBox474"
        Me.TextBox474.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6799997091293335R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox474.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox474.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox474.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox474.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox474.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox474.Style.Color = System.Drawing.Color.Navy
        Me.TextBox474.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox474.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox474.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox474.Value = "=Fields.Disciplina13"
        '
        'TextBox475
        '
        Me.TextBox475.Name = "TextBox475"
        Me.TextBox475.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox475.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox475.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox475.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox475.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox475.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox475.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox475.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox475.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox475.Style.Color = System.Drawing.Color.Navy
        Me.TextBox475.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox475.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox475.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox475.Value = "C"
        '
        'TextBox476
        '
        Me.TextBox476.Name = "TextBox476"
        Me.TextBox476.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox476.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox476.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox476.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox476.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox476.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox476.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox476.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox476.Style.Color = System.Drawing.Color.Navy
        Me.TextBox476.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox476.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox476.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox476.Value = "P"
        '
        'TextBox477
        '
        Me.TextBox477.Name = "TextBox477"
        Me.TextBox477.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R))
        Me.TextBox477.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox477.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox477.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox477.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox477.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox477.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox477.Style.Color = System.Drawing.Color.Navy
        Me.TextBox477.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox477.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox477.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox477.Value = "1ºS"
        '
        'TextBox478
        '
        Me.TextBox478.Name = "TextBox478"
        Me.TextBox478.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox478.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox478.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox478.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox478.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox478.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox478.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox478.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox478.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox478.Style.Color = System.Drawing.Color.Navy
        Me.TextBox478.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox478.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox478.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox478.Value = "C"
        '
        'TextBox479
        '
        Me.TextBox479.Name = "TextBox479"
        Me.TextBox479.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4199994206428528R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox479.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox479.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox479.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox479.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox479.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox479.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox479.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox479.Style.Color = System.Drawing.Color.Navy
        Me.TextBox479.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox479.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox479.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox479.Value = "P"
        '
        'TextBox480
        '
        Me.TextBox480.Name = "TextBox480"
        Me.TextBox480.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8399997353553772R), Telerik.Reporting.Drawing.Unit.Cm(0.3002002537250519R))
        Me.TextBox480.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox480.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox480.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox480.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox480.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox480.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox480.Style.Color = System.Drawing.Color.Navy
        Me.TextBox480.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox480.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox480.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox480.Value = "2ºS"
        '
        'TextBox481
        '
        Me.TextBox481.Name = "TextBox481"
        Me.TextBox481.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6799997091293335R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox481.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox481.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox481.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox481.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox481.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox481.Style.Color = System.Drawing.Color.Navy
        Me.TextBox481.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox481.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox481.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox481.Value = "=Fields.Disciplina14"
        '
        'TextBox482
        '
        Me.TextBox482.Name = "TextBox482"
        Me.TextBox482.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox482.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox482.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox482.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox482.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox482.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox482.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox482.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox482.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox482.Style.Color = System.Drawing.Color.Navy
        Me.TextBox482.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox482.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox482.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox482.Value = "C"
        '
        'TextBox483
        '
        Me.TextBox483.Name = "TextBox483"
        Me.TextBox483.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox483.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox483.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox483.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox483.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox483.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox483.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox483.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox483.Style.Color = System.Drawing.Color.Navy
        Me.TextBox483.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox483.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox483.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox483.Value = "P"
        '
        'TextBox484
        '
        Me.TextBox484.Name = "TextBox484"
        Me.TextBox484.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R))
        Me.TextBox484.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox484.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox484.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox484.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox484.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox484.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox484.Style.Color = System.Drawing.Color.Navy
        Me.TextBox484.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox484.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox484.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox484.Value = "1ºS"
        '
        'TextBox485
        '
        Me.TextBox485.Name = "TextBox485"
        Me.TextBox485.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox485.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox485.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox485.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox485.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox485.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox485.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox485.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox485.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox485.Style.Color = System.Drawing.Color.Navy
        Me.TextBox485.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox485.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox485.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox485.Value = "C"
        '
        'TextBox486
        '
        Me.TextBox486.Name = "TextBox486"
        Me.TextBox486.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox486.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox486.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox486.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox486.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox486.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox486.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox486.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox486.Style.Color = System.Drawing.Color.Navy
        Me.TextBox486.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox486.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox486.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox486.Value = "P"
        '
        'TextBox487
        '
        Me.TextBox487.Name = "TextBox487"
        Me.TextBox487.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8400005102157593R), Telerik.Reporting.Drawing.Unit.Cm(0.3002002537250519R))
        Me.TextBox487.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox487.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox487.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox487.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox487.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox487.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox487.Style.Color = System.Drawing.Color.Navy
        Me.TextBox487.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox487.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox487.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox487.Value = "2ºS"
        '
        'TextBox488
        '
        Me.TextBox488.Name = "TextBox488"
        Me.TextBox488.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6800004243850708R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox488.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox488.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox488.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox488.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox488.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox488.Style.Color = System.Drawing.Color.Navy
        Me.TextBox488.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox488.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox488.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox488.Value = "=Fields.Disciplina15"
        '
        'TextBox489
        '
        Me.TextBox489.Name = "TextBox489"
        Me.TextBox489.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox489.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox489.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox489.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox489.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox489.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox489.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox489.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox489.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox489.Style.Color = System.Drawing.Color.Navy
        Me.TextBox489.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox489.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox489.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox489.Value = "C"
        '
        'TextBox490
        '
        Me.TextBox490.Name = "TextBox490"
        Me.TextBox490.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox490.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox490.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox490.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox490.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox490.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox490.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox490.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox490.Style.Color = System.Drawing.Color.Navy
        Me.TextBox490.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox490.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox490.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox490.Value = "P"
        '
        'TextBox491
        '
        Me.TextBox491.Name = "TextBox491"
        Me.TextBox491.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R))
        Me.TextBox491.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox491.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox491.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox491.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox491.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox491.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox491.Style.Color = System.Drawing.Color.Navy
        Me.TextBox491.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox491.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox491.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox491.Value = "1ºS"
        '
        'TextBox492
        '
        Me.TextBox492.Name = "TextBox492"
        Me.TextBox492.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox492.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox492.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox492.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox492.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox492.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox492.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox492.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox492.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox492.Style.Color = System.Drawing.Color.Navy
        Me.TextBox492.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox492.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox492.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox492.Value = "C"
        '
        'TextBox493
        '
        Me.TextBox493.Name = "TextBox493"
        Me.TextBox493.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox493.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox493.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox493.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox493.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox493.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox493.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox493.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox493.Style.Color = System.Drawing.Color.Navy
        Me.TextBox493.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox493.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox493.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox493.Value = "P"
        '
        'TextBox494
        '
        Me.TextBox494.Name = "TextBox494"
        Me.TextBox494.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8400005102157593R), Telerik.Reporting.Drawing.Unit.Cm(0.3002002537250519R))
        Me.TextBox494.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox494.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox494.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox494.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox494.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox494.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox494.Style.Color = System.Drawing.Color.Navy
        Me.TextBox494.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox494.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox494.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox494.Value = "2ºS"
        '
        'TextBox495
        '
        Me.TextBox495.Name = "TextBox495"
        Me.TextBox495.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6800004243850708R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox495.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox495.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox495.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox495.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox495.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox495.Style.Color = System.Drawing.Color.Navy
        Me.TextBox495.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox495.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox495.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox495.Value = "=Fields.Disciplina16"
        '
        'TextBox496
        '
        Me.TextBox496.Name = "TextBox496"
        Me.TextBox496.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox496.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox496.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox496.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox496.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox496.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox496.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox496.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox496.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox496.Style.Color = System.Drawing.Color.Navy
        Me.TextBox496.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox496.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox496.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox496.Value = "C"
        '
        'TextBox497
        '
        Me.TextBox497.Name = "TextBox497"
        Me.TextBox497.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox497.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox497.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox497.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox497.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox497.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox497.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox497.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox497.Style.Color = System.Drawing.Color.Navy
        Me.TextBox497.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox497.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox497.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox497.Value = "P"
        '
        'TextBox498
        '
        Me.TextBox498.Name = "TextBox498"
        Me.TextBox498.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R))
        Me.TextBox498.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox498.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox498.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox498.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox498.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox498.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox498.Style.Color = System.Drawing.Color.Navy
        Me.TextBox498.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox498.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox498.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox498.Value = "1ºS"
        '
        'TextBox499
        '
        Me.TextBox499.Name = "TextBox499"
        Me.TextBox499.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999977827072144R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox499.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox499.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox499.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox499.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox499.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox499.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox499.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox499.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox499.Style.Color = System.Drawing.Color.Navy
        Me.TextBox499.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox499.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox499.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox499.Value = "C"
        '
        'TextBox500
        '
        Me.TextBox500.Name = "TextBox500"
        Me.TextBox500.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox500.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox500.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox500.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox500.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox500.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox500.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox500.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox500.Style.Color = System.Drawing.Color.Navy
        Me.TextBox500.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox500.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox500.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox500.Value = "P"
        '
        'TextBox501
        '
        Me.TextBox501.Name = "TextBox501"
        Me.TextBox501.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8400000929832458R), Telerik.Reporting.Drawing.Unit.Cm(0.3002002537250519R))
        Me.TextBox501.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox501.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox501.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox501.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox501.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox501.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox501.Style.Color = System.Drawing.Color.Navy
        Me.TextBox501.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox501.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox501.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox501.Value = "2ºS"
        '
        'TextBox502
        '
        Me.TextBox502.Name = "TextBox502"
        Me.TextBox502.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6800000667572021R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox502.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox502.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox502.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox502.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox502.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox502.Style.Color = System.Drawing.Color.Navy
        Me.TextBox502.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    End Sub
End Class
End Namespace
