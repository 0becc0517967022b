Namespace Relatorios.Alunos 
Partial Class S003_Sub_FinalSemAlineas
    Inherits Telerik.Reporting.Report
    
    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart2()
        Me.TextBox645.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox645.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox645.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox645.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox645.Style.Color = System.Drawing.Color.Navy
        Me.TextBox645.Style.Font.Bold = False
        Me.TextBox645.Style.Font.Name = "Arial"
        Me.TextBox645.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox645.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox645.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox645.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox645.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox645.Value = "FI"
        '
        'TextBox646
        '
        Me.TextBox646.Name = "TextBox646"
        Me.TextBox646.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox646.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox646.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox646.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox646.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox646.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox646.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox646.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox646.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox646.Style.Color = System.Drawing.Color.Navy
        Me.TextBox646.Style.Font.Bold = True
        Me.TextBox646.Style.Font.Name = "Arial"
        Me.TextBox646.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox646.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox646.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox646.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox646.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox646.Value = "CF"
        '
        'TextBox647
        '
        Me.TextBox647.Name = "TextBox647"
        Me.TextBox647.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox647.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox647.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox647.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox647.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox647.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox647.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox647.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox647.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox647.Style.Color = System.Drawing.Color.Navy
        Me.TextBox647.Style.Font.Bold = True
        Me.TextBox647.Style.Font.Name = "Arial"
        Me.TextBox647.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox647.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox647.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox647.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox647.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox647.Value = "CIF"
        '
        'TextBox648
        '
        Me.TextBox648.Name = "TextBox648"
        Me.TextBox648.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox648.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox648.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox648.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox648.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox648.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox648.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox648.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox648.Style.Color = System.Drawing.Color.Navy
        Me.TextBox648.Style.Font.Bold = True
        Me.TextBox648.Style.Font.Name = "Arial"
        Me.TextBox648.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox648.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox648.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox648.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox648.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox648.Value = "AV"
        '
        'TextBox649
        '
        Me.TextBox649.Name = "TextBox649"
        Me.TextBox649.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox649.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox649.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox649.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox649.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox649.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox649.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox649.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox649.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox649.Style.Color = System.Drawing.Color.Navy
        Me.TextBox649.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox649.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox649.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox649.Value = "= Fields.Disc3"
        '
        'TextBox650
        '
        Me.TextBox650.Name = "TextBox650"
        Me.TextBox650.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox650.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox650.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox650.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox650.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox650.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox650.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox650.Style.Color = System.Drawing.Color.Navy
        Me.TextBox650.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox650.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox650.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox650.Value = "= Fields.TipoFormacao3"
        '
        'TextBox651
        '
        Me.TextBox651.Name = "TextBox651"
        Me.TextBox651.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox651.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox651.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox651.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox651.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox651.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox651.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox651.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox651.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox651.Style.Color = System.Drawing.Color.Navy
        Me.TextBox651.Style.Font.Bold = False
        Me.TextBox651.Style.Font.Name = "Arial"
        Me.TextBox651.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox651.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox651.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox651.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox651.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox651.Value = "FJ"
        '
        'TextBox652
        '
        Me.TextBox652.Name = "TextBox652"
        Me.TextBox652.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox652.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox652.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox652.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox652.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox652.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox652.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox652.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox652.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox652.Style.Color = System.Drawing.Color.Navy
        Me.TextBox652.Style.Font.Bold = False
        Me.TextBox652.Style.Font.Name = "Arial"
        Me.TextBox652.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox652.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox652.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox652.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox652.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox652.Value = "FI"
        '
        'TextBox653
        '
        Me.TextBox653.Name = "TextBox653"
        Me.TextBox653.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox653.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox653.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox653.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox653.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox653.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox653.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox653.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox653.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox653.Style.Color = System.Drawing.Color.Navy
        Me.TextBox653.Style.Font.Bold = True
        Me.TextBox653.Style.Font.Name = "Arial"
        Me.TextBox653.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox653.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox653.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox653.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox653.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox653.Value = "CF"
        '
        'TextBox654
        '
        Me.TextBox654.Name = "TextBox654"
        Me.TextBox654.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox654.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox654.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox654.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox654.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox654.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox654.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox654.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox654.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox654.Style.Color = System.Drawing.Color.Navy
        Me.TextBox654.Style.Font.Bold = True
        Me.TextBox654.Style.Font.Name = "Arial"
        Me.TextBox654.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox654.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox654.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox654.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox654.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox654.Value = "CIF"
        '
        'TextBox655
        '
        Me.TextBox655.Name = "TextBox655"
        Me.TextBox655.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox655.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox655.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox655.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox655.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox655.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox655.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox655.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox655.Style.Color = System.Drawing.Color.Navy
        Me.TextBox655.Style.Font.Bold = True
        Me.TextBox655.Style.Font.Name = "Arial"
        Me.TextBox655.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox655.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox655.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox655.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox655.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox655.Value = "AV"
        '
        'TextBox656
        '
        Me.TextBox656.Name = "TextBox656"
        Me.TextBox656.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox656.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox656.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox656.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox656.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox656.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox656.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox656.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox656.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox656.Style.Color = System.Drawing.Color.Navy
        Me.TextBox656.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox656.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox656.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox656.Value = "= Fields.Disc4"
        '
        'TextBox657
        '
        Me.TextBox657.Name = "TextBox657"
        Me.TextBox657.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox657.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox657.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox657.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox657.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox657.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox657.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox657.Style.Color = System.Drawing.Color.Navy
        Me.TextBox657.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox657.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox657.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox657.Value = "= Fields.TipoFormacao4"
        '
        'TextBox658
        '
        Me.TextBox658.Name = "TextBox658"
        Me.TextBox658.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox658.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox658.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox658.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox658.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox658.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox658.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox658.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox658.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox658.Style.Color = System.Drawing.Color.Navy
        Me.TextBox658.Style.Font.Bold = False
        Me.TextBox658.Style.Font.Name = "Arial"
        Me.TextBox658.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox658.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox658.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox658.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox658.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox658.Value = "FJ"
        '
        'TextBox659
        '
        Me.TextBox659.Name = "TextBox659"
        Me.TextBox659.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox659.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox659.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox659.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox659.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox659.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox659.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox659.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox659.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox659.Style.Color = System.Drawing.Color.Navy
        Me.TextBox659.Style.Font.Bold = False
        Me.TextBox659.Style.Font.Name = "Arial"
        Me.TextBox659.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox659.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox659.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox659.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox659.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox659.Value = "FI"
        '
        'TextBox660
        '
        Me.TextBox660.Name = "TextBox660"
        Me.TextBox660.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999992847442627R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox660.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox660.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox660.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox660.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox660.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox660.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox660.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox660.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox660.Style.Color = System.Drawing.Color.Navy
        Me.TextBox660.Style.Font.Bold = True
        Me.TextBox660.Style.Font.Name = "Arial"
        Me.TextBox660.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox660.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox660.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox660.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox660.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox660.Value = "CF"
        '
        'TextBox661
        '
        Me.TextBox661.Name = "TextBox661"
        Me.TextBox661.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox661.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox661.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox661.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox661.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox661.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox661.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox661.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox661.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox661.Style.Color = System.Drawing.Color.Navy
        Me.TextBox661.Style.Font.Bold = True
        Me.TextBox661.Style.Font.Name = "Arial"
        Me.TextBox661.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox661.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox661.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox661.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox661.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox661.Value = "CIF"
        '
        'TextBox662
        '
        Me.TextBox662.Name = "TextBox662"
        Me.TextBox662.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox662.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox662.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox662.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox662.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox662.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox662.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox662.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox662.Style.Color = System.Drawing.Color.Navy
        Me.TextBox662.Style.Font.Bold = True
        Me.TextBox662.Style.Font.Name = "Arial"
        Me.TextBox662.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox662.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox662.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox662.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox662.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox662.Value = "AV"
        '
        'TextBox663
        '
        Me.TextBox663.Name = "TextBox663"
        Me.TextBox663.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox663.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox663.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox663.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox663.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox663.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox663.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox663.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox663.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox663.Style.Color = System.Drawing.Color.Navy
        Me.TextBox663.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox663.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox663.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox663.Value = "= Fields.Disc5"
        '
        'TextBox664
        '
        Me.TextBox664.Name = "TextBox664"
        Me.TextBox664.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox664.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox664.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox664.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox664.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox664.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox664.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox664.Style.Color = System.Drawing.Color.Navy
        Me.TextBox664.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox664.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox664.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox664.Value = "= Fields.TipoFormacao5"
        '
        'TextBox665
        '
        Me.TextBox665.Name = "TextBox665"
        Me.TextBox665.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox665.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox665.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox665.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox665.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox665.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox665.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox665.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox665.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox665.Style.Color = System.Drawing.Color.Navy
        Me.TextBox665.Style.Font.Bold = False
        Me.TextBox665.Style.Font.Name = "Arial"
        Me.TextBox665.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox665.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox665.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox665.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox665.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox665.Value = "FJ"
        '
        'TextBox666
        '
        Me.TextBox666.Name = "TextBox666"
        Me.TextBox666.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox666.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox666.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox666.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox666.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox666.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox666.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox666.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox666.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox666.Style.Color = System.Drawing.Color.Navy
        Me.TextBox666.Style.Font.Bold = False
        Me.TextBox666.Style.Font.Name = "Arial"
        Me.TextBox666.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox666.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox666.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox666.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox666.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox666.Value = "FI"
        '
        'TextBox667
        '
        Me.TextBox667.Name = "TextBox667"
        Me.TextBox667.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox667.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox667.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox667.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox667.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox667.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox667.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox667.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox667.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox667.Style.Color = System.Drawing.Color.Navy
        Me.TextBox667.Style.Font.Bold = True
        Me.TextBox667.Style.Font.Name = "Arial"
        Me.TextBox667.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox667.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox667.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox667.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox667.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox667.Value = "CF"
        '
        'TextBox668
        '
        Me.TextBox668.Name = "TextBox668"
        Me.TextBox668.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox668.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox668.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox668.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox668.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox668.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox668.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox668.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox668.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox668.Style.Color = System.Drawing.Color.Navy
        Me.TextBox668.Style.Font.Bold = True
        Me.TextBox668.Style.Font.Name = "Arial"
        Me.TextBox668.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox668.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox668.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox668.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox668.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox668.Value = "CIF"
        '
        'TextBox669
        '
        Me.TextBox669.Name = "TextBox669"
        Me.TextBox669.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox669.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox669.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox669.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox669.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox669.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox669.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox669.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox669.Style.Color = System.Drawing.Color.Navy
        Me.TextBox669.Style.Font.Bold = True
        Me.TextBox669.Style.Font.Name = "Arial"
        Me.TextBox669.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox669.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox669.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox669.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox669.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox669.Value = "AV"
        '
        'TextBox670
        '
        Me.TextBox670.Name = "TextBox670"
        Me.TextBox670.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox670.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox670.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox670.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox670.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox670.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox670.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox670.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox670.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox670.Style.Color = System.Drawing.Color.Navy
        Me.TextBox670.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox670.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox670.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox670.Value = "= Fields.Disc6"
        '
        'TextBox671
        '
        Me.TextBox671.Name = "TextBox671"
        Me.TextBox671.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox671.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox671.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox671.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox671.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox671.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox671.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox671.Style.Color = System.Drawing.Color.Navy
        Me.TextBox671.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox671.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox671.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox671.Value = "= Fields.TipoFormacao6"
        '
        'TextBox672
        '
        Me.TextBox672.Name = "TextBox672"
        Me.TextBox672.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox672.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox672.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox672.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox672.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox672.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox672.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox672.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox672.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox672.Style.Color = System.Drawing.Color.Navy
        Me.TextBox672.Style.Font.Bold = False
        Me.TextBox672.Style.Font.Name = "Arial"
        Me.TextBox672.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox672.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox672.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox672.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox672.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox672.Value = "FJ"
        '
        'TextBox673
        '
        Me.TextBox673.Name = "TextBox673"
    End Sub
End Class
End Namespace
