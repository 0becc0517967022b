Namespace Relatorios.Alunos.SEC015

Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
#Region "Inicialização do Componente"
    Private Sub InitializeComponentPart10()
        ''
        ''TextBox486
        ''
        Me.TextBox486.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox486.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox486.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox486.Style.Color = System.Drawing.Color.Navy
        Me.TextBox486.Style.Font.Name = "Arial"
        Me.TextBox486.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox486.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox486.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox486.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox486.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox486.Value = "AV"
        ''
        ''TextBox487
        ''
        Me.TextBox487.Name = "TextBox487"
        Me.TextBox487.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox487.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox487.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox487.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox487.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox487.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox487.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox487.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox487.Style.Color = System.Drawing.Color.Navy
        Me.TextBox487.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox487.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox487.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox487.Value = "= Fields.Disc18"
        ''
        ''TextBox488
        ''
        Me.TextBox488.Name = "TextBox488"
        Me.TextBox488.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox488.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox488.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox488.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox488.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox488.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox488.Style.Color = System.Drawing.Color.Navy
        Me.TextBox488.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox488.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox488.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox488.Value = "= Fields.TipoFormacao18"
        ''
        ''TextBox489
        ''
        Me.TextBox489.Angle = 270.0R
        Me.TextBox489.Name = "TextBox489"
        Me.TextBox489.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox489.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox489.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox489.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox489.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox489.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox489.Style.Color = System.Drawing.Color.Navy
        Me.TextBox489.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox489.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox489.Value = "= Fields.TxtProva"
        ''
        ''TextBox490
        ''
        Me.TextBox490.Name = "TextBox490"
        Me.TextBox490.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox490.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox490.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox490.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox490.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox490.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox490.Style.Color = System.Drawing.Color.Navy
        Me.TextBox490.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox490.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox490.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox490.Value = "Averbamentos"
        ''
        ''TextBox491
        ''
        Me.TextBox491.Name = "TextBox491"
        Me.TextBox491.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.85875010490417481R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox491.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox491.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox491.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox491.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox491.Style.Color = System.Drawing.Color.Navy
        Me.TextBox491.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox491.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox491.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox491.Value = "Nº" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Proc."
        ''
        ''TextBox660
        ''
        Me.TextBox660.Name = "TextBox660"
        Me.TextBox660.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox660.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox660.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox660.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox660.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox660.Style.Color = System.Drawing.Color.Navy
        Me.TextBox660.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox660.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox660.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox660.Value = "Nº Matric."
        ''
        ''TextBox661
        ''
        Me.TextBox661.Name = "TextBox661"
        Me.TextBox661.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3050007820129395R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox661.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox661.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox661.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox661.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox661.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox661.Style.Color = System.Drawing.Color.Navy
        Me.TextBox661.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox661.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox661.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox661.Value = "Nome"
        ''
        ''TextBox662
        ''
        Me.TextBox662.Name = "TextBox662"
        Me.TextBox662.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox662.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox662.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox662.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox662.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox662.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox662.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox662.Style.Color = System.Drawing.Color.Navy
        Me.TextBox662.Style.Font.Name = "Arial"
        Me.TextBox662.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox662.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox662.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox662.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox662.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox662.Value = "FJ"
        ''
        ''TextBox663
        ''
        Me.TextBox663.Name = "TextBox663"
        Me.TextBox663.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox663.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox663.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox663.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox663.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox663.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox663.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox663.Style.Color = System.Drawing.Color.Navy
        Me.TextBox663.Style.Font.Name = "Arial"
        Me.TextBox663.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox663.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox663.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox663.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox663.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox663.Value = "FI"
        ''
        ''TextBox664
        ''
        Me.TextBox664.Name = "TextBox664"
        Me.TextBox664.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox664.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox664.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox664.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox664.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox664.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox664.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox664.Style.Color = System.Drawing.Color.Navy
        Me.TextBox664.Style.Font.Name = "Arial"
        Me.TextBox664.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox664.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox664.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox664.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox664.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox664.Value = "CF"
        ''
        ''TextBox665
        ''
        Me.TextBox665.Name = "TextBox665"
        Me.TextBox665.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox665.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox665.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox665.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox665.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox665.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox665.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox665.Style.Color = System.Drawing.Color.Navy
        Me.TextBox665.Style.Font.Name = "Arial"
        Me.TextBox665.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox665.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox665.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox665.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox665.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox665.Value = "CI"
        ''
        ''TextBox666
        ''
        Me.TextBox666.Name = "TextBox666"
        Me.TextBox666.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox666.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox666.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox666.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox666.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox666.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox666.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox666.Style.Color = System.Drawing.Color.Navy
        Me.TextBox666.Style.Font.Name = "Arial"
        Me.TextBox666.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox666.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox666.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox666.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox666.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox666.Value = "AV"
        ''
        ''TextBox667
        ''
        Me.TextBox667.Name = "TextBox667"
        Me.TextBox667.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox667.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox667.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox667.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox667.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox667.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox667.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox667.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox667.Style.Color = System.Drawing.Color.Navy
        Me.TextBox667.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox667.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox667.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox667.Value = "= Fields.Disc1"
        ''
        ''TextBox668
        ''
        Me.TextBox668.Name = "TextBox668"
        Me.TextBox668.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox668.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox668.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox668.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox668.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox668.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox668.Style.Color = System.Drawing.Color.Navy
        Me.TextBox668.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox668.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox668.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox668.Value = "= Fields.TipoFormacao1"
        ''
        ''TextBox669
        ''
        Me.TextBox669.Name = "TextBox669"
        Me.TextBox669.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox669.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox669.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox669.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox669.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox669.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox669.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox669.Style.Color = System.Drawing.Color.Navy
        Me.TextBox669.Style.Font.Name = "Arial"
        Me.TextBox669.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox669.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox669.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox669.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox669.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox669.Value = "FJ"
        ''
        ''TextBox670
        ''
        Me.TextBox670.Name = "TextBox670"
        Me.TextBox670.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox670.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox670.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox670.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox670.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox670.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox670.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox670.Style.Color = System.Drawing.Color.Navy
        Me.TextBox670.Style.Font.Name = "Arial"
        Me.TextBox670.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox670.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox670.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox670.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox670.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox670.Value = "FI"
        ''
        ''TextBox671
        ''
        Me.TextBox671.Name = "TextBox671"
        Me.TextBox671.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox671.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox671.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox671.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox671.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox671.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox671.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox671.Style.Color = System.Drawing.Color.Navy
        Me.TextBox671.Style.Font.Name = "Arial"
        Me.TextBox671.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox671.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox671.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox671.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox671.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox671.Value = "CF"
        ''
        ''TextBox672
        ''
        Me.TextBox672.Name = "TextBox672"
        Me.TextBox672.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox672.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox672.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox672.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox672.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox672.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox672.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox672.Style.Color = System.Drawing.Color.Navy
        Me.TextBox672.Style.Font.Name = "Arial"
        Me.TextBox672.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox672.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox672.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox672.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox672.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox672.Value = "CI"
        ''
        ''TextBox673
        ''
        Me.TextBox673.Name = "TextBox673"
        Me.TextBox673.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox673.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox673.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox673.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox673.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox673.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox673.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox673.Style.Color = System.Drawing.Color.Navy
        Me.TextBox673.Style.Font.Name = "Arial"
        Me.TextBox673.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox673.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox673.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox673.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox673.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox673.Value = "AV"
        ''
        ''TextBox134
        ''
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox134.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox134.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox134.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox134.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox134.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox134.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox134.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox134.Style.Color = System.Drawing.Color.Navy
        Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox134.Value = "= Fields.Disc12"
        ''
        ''TextBox675
        ''
        Me.TextBox675.Name = "TextBox675"
        Me.TextBox675.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox675.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox675.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox675.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox675.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox675.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox675.Style.Color = System.Drawing.Color.Navy
        Me.TextBox675.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox675.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox675.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox675.Value = "= Fields.TipoFormacao2"
        ''
        ''TextBox676
        ''
        Me.TextBox676.Name = "TextBox676"
        Me.TextBox676.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox676.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox676.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox676.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox676.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox676.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox676.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox676.Style.Color = System.Drawing.Color.Navy
        Me.TextBox676.Style.Font.Name = "Arial"
        Me.TextBox676.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox676.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox676.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox676.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox676.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox676.Value = "FJ"
        ''
        ''TextBox677
        ''
        Me.TextBox677.Name = "TextBox677"
        Me.TextBox677.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox677.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox677.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox677.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox677.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox677.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox677.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox677.Style.Color = System.Drawing.Color.Navy
        Me.TextBox677.Style.Font.Name = "Arial"
        Me.TextBox677.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox677.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox677.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox677.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox677.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox677.Value = "FI"
        ''
        ''TextBox678
        ''
        Me.TextBox678.Name = "TextBox678"
        Me.TextBox678.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox678.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox678.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox678.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox678.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox678.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox678.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox678.Style.Color = System.Drawing.Color.Navy
        Me.TextBox678.Style.Font.Name = "Arial"
        Me.TextBox678.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox678.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox678.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox678.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox678.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox678.Value = "CF"
        ''
        ''TextBox679
        ''
        Me.TextBox679.Name = "TextBox679"
        Me.TextBox679.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox679.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox679.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox679.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox679.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox679.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox679.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox679.Style.Color = System.Drawing.Color.Navy
        Me.TextBox679.Style.Font.Name = "Arial"
        Me.TextBox679.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox679.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox679.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox679.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox679.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox679.Value = "CI"
        ''
        ''TextBox680
        ''
        Me.TextBox680.Name = "TextBox680"
        Me.TextBox680.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox680.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox680.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox680.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox680.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox680.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox680.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox680.Style.Color = System.Drawing.Color.Navy
        Me.TextBox680.Style.Font.Name = "Arial"
        Me.TextBox680.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox680.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox680.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox680.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox680.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox680.Value = "AV"
        ''
        ''TextBox681
        ''
        Me.TextBox681.Name = "TextBox681"
        Me.TextBox681.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox681.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox681.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox681.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox681.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox681.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox681.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox681.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox681.Style.Color = System.Drawing.Color.Navy
        Me.TextBox681.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox681.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox681.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox681.Value = "= Fields.Disc3"
        ''
        ''TextBox682
        ''
        Me.TextBox682.Name = "TextBox682"
        Me.TextBox682.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox682.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox682.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox682.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox682.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox682.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox682.Style.Color = System.Drawing.Color.Navy
        Me.TextBox682.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox682.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox682.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox682.Value = "= Fields.TipoFormacao3"
        ''
        ''TextBox683
        ''
        Me.TextBox683.Name = "TextBox683"
        Me.TextBox683.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox683.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox683.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox683.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox683.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox683.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox683.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox683.Style.Color = System.Drawing.Color.Navy
        Me.TextBox683.Style.Font.Name = "Arial"
        Me.TextBox683.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox683.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox683.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox683.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox683.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox683.Value = "FJ"
        ''
        ''TextBox684
        ''
        Me.TextBox684.Name = "TextBox684"
        Me.TextBox684.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox684.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox684.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox684.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox684.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox684.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox684.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox684.Style.Color = System.Drawing.Color.Navy
        Me.TextBox684.Style.Font.Name = "Arial"
        Me.TextBox684.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox684.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox684.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox684.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox684.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox684.Value = "FI"
        ''
        ''TextBox685
        ''
        Me.TextBox685.Name = "TextBox685"
        Me.TextBox685.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox685.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox685.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox685.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox685.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox685.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox685.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox685.Style.Color = System.Drawing.Color.Navy
        Me.TextBox685.Style.Font.Name = "Arial"
        Me.TextBox685.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox685.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox685.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox685.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox685.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox685.Value = "CF"
        ''
        ''TextBox686
        ''
        Me.TextBox686.Name = "TextBox686"
        Me.TextBox686.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox686.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox686.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox686.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox686.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox686.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox686.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox686.Style.Color = System.Drawing.Color.Navy
        Me.TextBox686.Style.Font.Name = "Arial"
        Me.TextBox686.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox686.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox686.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox686.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox686.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox686.Value = "CI"
        ''
        ''TextBox687
        ''
        Me.TextBox687.Name = "TextBox687"
        Me.TextBox687.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox687.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox687.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox687.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox687.Style.BorderColor.Right = System.Drawing.Color.White
    End Sub
#End Region
End Class
End Namespace
