Namespace Relatorios.Alunos
    Partial Class Subreport_EB077
        Inherits Telerik.Reporting.Report

        'NOTE: The following procedure is required by the telerik Reporting Designer
        'It can be modified using the telerik Reporting Designer.  
        'Do not modify it using the code editor.
        Private Sub InitializeComponentPart2()
            With Me.TextBox105.Style
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox105.Value = "P"
            Me.TextBox300.Name = "TextBox300"
            Me.TextBox300.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox300.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox300.Value = "TPC"
            Me.txtDisc17.Multiline = False
            Me.txtDisc17.Name = "txtDisc17"
            Me.txtDisc17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
            With Me.txtDisc17.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Bottom = System.Drawing.Color.White
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Tahoma"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.txtDisc17.Value = ""
            Me.TextBox302.Name = "TextBox302"
            Me.TextBox302.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4600003957748413R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox302.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox302.Value = "J"
            Me.TextBox303.Name = "TextBox303"
            Me.TextBox303.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4600003957748413R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox303.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox303.Value = "I"
            Me.TextBox304.Name = "TextBox304"
            Me.TextBox304.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4600003957748413R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox304.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox304.Value = "M"
            Me.TextBox305.Name = "TextBox305"
            Me.TextBox305.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4600003957748413R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox305.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox305.Value = "D"
            Me.TextBox151.Name = "TextBox151"
            Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4600003957748413R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox151.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox151.Value = "P"
            Me.TextBox306.Name = "TextBox306"
            Me.TextBox306.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox306.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox306.Value = "TPC"
            Me.txtDisc18.Multiline = False
            Me.txtDisc18.Name = "txtDisc18"
            Me.txtDisc18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
            With Me.txtDisc18.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Bottom = System.Drawing.Color.White
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Tahoma"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.txtDisc18.Value = ""
            Me.TextBox308.Name = "TextBox308"
            Me.TextBox308.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4600003957748413R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox308.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox308.Value = "J"
            Me.TextBox309.Name = "TextBox309"
            Me.TextBox309.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4600003957748413R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox309.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox309.Value = "I"
            Me.TextBox310.Name = "TextBox310"
            Me.TextBox310.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4600003957748413R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox310.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox310.Value = "M"
            Me.TextBox311.Name = "TextBox311"
            Me.TextBox311.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4600003957748413R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox311.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox311.Value = "D"
            Me.TextBox156.Name = "TextBox156"
            Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4600003957748413R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox156.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox156.Value = "P"
            Me.TextBox312.Name = "TextBox312"
            Me.TextBox312.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox312.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox312.Value = "TPC"
            Me.txtDisc19.Multiline = False
            Me.txtDisc19.Name = "txtDisc19"
            Me.txtDisc19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8000006675720215R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
            With Me.txtDisc19.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Bottom = System.Drawing.Color.White
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Tahoma"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.txtDisc19.Value = ""
            Me.TextBox314.Name = "TextBox314"
            Me.TextBox314.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4600003957748413R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox314.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox314.Value = "J"
            Me.TextBox315.Name = "TextBox315"
            Me.TextBox315.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4600003957748413R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox315.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox315.Value = "I"
            Me.TextBox316.Name = "TextBox316"
            Me.TextBox316.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4600003957748413R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox316.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox316.Value = "M"
            Me.TextBox317.Name = "TextBox317"
            Me.TextBox317.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4600003957748413R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox317.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox317.Value = "D"
            Me.TextBox158.Name = "TextBox158"
            Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4600003957748413R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox158.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox158.Value = "P"
            Me.TextBox318.Name = "TextBox318"
            Me.TextBox318.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox318.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox318.Value = "TPC"
            Me.txtDisc20.Multiline = False
            Me.txtDisc20.Name = "txtDisc20"
            Me.txtDisc20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8000009059906006R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
            With Me.txtDisc20.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Bottom = System.Drawing.Color.White
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Tahoma"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.txtDisc20.Value = ""
            Me.TextBox320.Name = "TextBox320"
            Me.TextBox320.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4600003957748413R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox320.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox320.Value = "J"
            Me.TextBox321.Name = "TextBox321"
            Me.TextBox321.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4600003957748413R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox321.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox321.Value = "I"
            Me.TextBox322.Name = "TextBox322"
            Me.TextBox322.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4600003957748413R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox322.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox322.Value = "M"
            Me.TextBox323.Name = "TextBox323"
            Me.TextBox323.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4600003957748413R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox323.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox323.Value = "D"
            Me.TextBox160.Name = "TextBox160"
            Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4600003957748413R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox160.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
                .BorderColor.Left = System.Drawing.Color.White
                .BorderColor.Right = System.Drawing.Color.White
                .BorderColor.Top = System.Drawing.Color.White
                .BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                .Color = System.Drawing.Color.Black
                .Font.Bold = False
                .Font.Name = "Arial"
                .Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                .Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
                .TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            End With
            Me.TextBox160.Value = "P"
            Me.TextBox324.Name = "TextBox324"
            Me.TextBox324.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            With Me.TextBox324.Style
                .BackgroundColor = System.Drawing.Color.Silver
                .BorderColor.Default = System.Drawing.Color.Silver
            End With
        End Sub
    End Class
End Namespace
