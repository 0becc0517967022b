Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing


Namespace Relatorios.Alunos.EB184
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart18()


        Me.TextBox455.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox455.Style.Color = System.Drawing.Color.White
        Me.TextBox455.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox455.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox455.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox455.Value = "2ºP"
        '
        'TextBox456
        '
        Me.TextBox456.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.000501275062561R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox456.Name = "TextBox456"
        Me.TextBox456.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox456.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox456.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox456.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox456.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox456.Style.Color = System.Drawing.Color.White
        Me.TextBox456.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox456.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox456.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox456.Value = "3ºP"
        '
        'TextBox457
        '
        Me.TextBox457.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.500701665878296R), Telerik.Reporting.Drawing.Unit.Cm(1.2003003358840942R))
        Me.TextBox457.Name = "TextBox457"
        Me.TextBox457.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox457.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox457.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox457.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox457.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox457.Style.Color = System.Drawing.Color.White
        Me.TextBox457.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox457.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox457.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox457.Value = "CE"
        '
        'TextBox458
        '
        Me.TextBox458.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0009021759033203R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox458.Name = "TextBox458"
        Me.TextBox458.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox458.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox458.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox458.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox458.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox458.Style.Color = System.Drawing.Color.White
        Me.TextBox458.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox458.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox458.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox458.Value = "CI"
        '
        'TextBox459
        '
        Me.TextBox459.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5011024475097656R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox459.Name = "TextBox459"
        Me.TextBox459.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox459.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox459.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox459.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox459.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox459.Style.Color = System.Drawing.Color.White
        Me.TextBox459.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox459.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox459.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox459.Value = "FT"
        '
        'TextBox460
        '
        Me.TextBox460.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.001302480697632R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox460.Name = "TextBox460"
        Me.TextBox460.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.5421955585479736R))
        Me.TextBox460.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox460.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox460.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox460.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox460.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox460.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox460.Style.Color = System.Drawing.Color.White
        Me.TextBox460.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox460.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox460.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox460.Value = "FI"
        '
        'Panel48
        '
        Me.Panel48.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox461, Me.TextBox462, Me.TextBox463, Me.TextBox464, Me.TextBox465, Me.TextBox466})
        Me.Panel48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0017037073848769069R), Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R))
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499699115753174R), Telerik.Reporting.Drawing.Unit.Cm(1.19979989528656R))
        Me.Panel48.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Panel48.Style.BorderColor.Default = System.Drawing.Color.White
        Me.Panel48.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel48.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel48.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.4000000059604645R)
        Me.Panel48.StyleName = ""
        '
        'TextBox461
        '
        Me.TextBox461.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4515352249145508R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TextBox461.Name = "TextBox461"
        Me.TextBox461.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0491664409637451R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.TextBox461.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox461.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox461.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox461.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox461.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox461.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox461.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox461.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox461.Style.Color = System.Drawing.Color.White
        Me.TextBox461.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox461.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox461.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox461.Value = ",Turma"
        '
        'TextBox462
        '
        Me.TextBox462.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TextBox462.Name = "TextBox462"
        Me.TextBox462.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000002026557922R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.TextBox462.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox462.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox462.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox462.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox462.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox462.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox462.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox462.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox462.Style.Color = System.Drawing.Color.White
        Me.TextBox462.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox462.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox462.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox462.Value = "Ano"
        '
        'TextBox463
        '
        Me.TextBox463.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6003003120422363R), Telerik.Reporting.Drawing.Unit.Cm(0.6797975301742554R))
        Me.TextBox463.Name = "TextBox463"
        Me.TextBox463.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7490296363830566R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox463.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox463.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox463.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox463.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox463.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox463.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox463.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox463.Style.Color = System.Drawing.Color.White
        Me.TextBox463.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox463.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox463.Value = " "
        '
        'TextBox464
        '
        Me.TextBox464.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.500901937484741R), Telerik.Reporting.Drawing.Unit.Cm(0.6797972321510315R))
        Me.TextBox464.Name = "TextBox464"
        Me.TextBox464.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7973931431770325R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox464.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox464.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox464.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox464.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox464.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox464.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox464.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox464.Style.Color = System.Drawing.Color.White
        Me.TextBox464.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox464.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox464.Value = " "
        '
        'TextBox465
        '
        Me.TextBox465.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0015809758333489299R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox465.Name = "TextBox465"
        Me.TextBox465.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4987200498580933R), Telerik.Reporting.Drawing.Unit.Cm(0.5995001196861267R))
        Me.TextBox465.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox465.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox465.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox465.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox465.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox465.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox465.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox465.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox465.Style.Color = System.Drawing.Color.White
        Me.TextBox465.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox465.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox465.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox465.Value = "Ano Escolar "
        '
        'TextBox466
        '
        Me.TextBox466.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.500501036643982R), Telerik.Reporting.Drawing.Unit.Cm(0.09984990209341049R))
        Me.TextBox466.Name = "TextBox466"
        Me.TextBox466.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7977938652038574R), Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R))
        Me.TextBox466.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox466.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox466.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox466.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox466.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox466.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox466.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox466.Style.Color = System.Drawing.Color.White
        Me.TextBox466.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox466.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox466.Value = " "
        '
        'Panel49
        '
        Me.Panel49.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox467, Me.TextBox468, Me.TextBox469, Me.TextBox470, Me.TextBox471, Me.TextBox472, Me.TextBox473, Me.Panel50})
        Me.Panel49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.894895553588867R), Telerik.Reporting.Drawing.Unit.Cm(1.5399599075317383R))
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.501302719116211R), Telerik.Reporting.Drawing.Unit.Cm(1.7426961660385132R))
        Me.Panel49.StyleName = ""
        '
        'TextBox467
        '
        Me.TextBox467.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010039222979685292R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox467.Name = "TextBox467"
        Me.TextBox467.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox467.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox467.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox467.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox467.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox467.Style.Color = System.Drawing.Color.White
        Me.TextBox467.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox467.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox467.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox467.Value = "1ºP"
        '
        'TextBox468
        '
        Me.TextBox468.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.500300943851471R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox468.Name = "TextBox468"
        Me.TextBox468.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox468.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox468.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox468.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox468.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox468.Style.Color = System.Drawing.Color.White
        Me.TextBox468.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox468.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox468.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox468.Value = "2ºP"
        '
        'TextBox469
        '
        Me.TextBox469.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.000501275062561R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox469.Name = "TextBox469"
        Me.TextBox469.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox469.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox469.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox469.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox469.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox469.Style.Color = System.Drawing.Color.White
        Me.TextBox469.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox469.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox469.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox469.Value = "3ºP"
        '
        'TextBox470
        '
        Me.TextBox470.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.500701665878296R), Telerik.Reporting.Drawing.Unit.Cm(1.2003003358840942R))
        Me.TextBox470.Name = "TextBox470"
        Me.TextBox470.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox470.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox470.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox470.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox470.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox470.Style.Color = System.Drawing.Color.White
        Me.TextBox470.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox470.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox470.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox470.Value = "CE"
        '
        'TextBox471
        '
        Me.TextBox471.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0009021759033203R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox471.Name = "TextBox471"
        Me.TextBox471.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox471.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox471.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox471.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox471.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox471.Style.Color = System.Drawing.Color.White
        Me.TextBox471.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox471.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox471.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox471.Value = "CI"
        '
        'TextBox472
        '
        Me.TextBox472.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5011024475097656R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox472.Name = "TextBox472"
        Me.TextBox472.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox472.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox472.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox472.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox472.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox472.Style.Color = System.Drawing.Color.White
        Me.TextBox472.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox472.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox472.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox472.Value = "FT"
        '
        'TextBox473
        '
        Me.TextBox473.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.001302480697632R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox473.Name = "TextBox473"
        Me.TextBox473.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.5421955585479736R))
        Me.TextBox473.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox473.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox473.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox473.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox473.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox473.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox473.Style.Color = System.Drawing.Color.White
        Me.TextBox473.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox473.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox473.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox473.Value = "FI"
        '
        'Panel50
        '
        Me.Panel50.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox474, Me.TextBox475, Me.TextBox476, Me.TextBox477, Me.TextBox478, Me.TextBox479})
        Me.Panel50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0017037073848769069R), Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R))
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499699115753174R), Telerik.Reporting.Drawing.Unit.Cm(1.19979989528656R))
        Me.Panel50.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Panel50.Style.BorderColor.Default = System.Drawing.Color.White
        Me.Panel50.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel50.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel50.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.4000000059604645R)
        Me.Panel50.StyleName = ""
        '
        'TextBox474
        '
        Me.TextBox474.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4515352249145508R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TextBox474.Name = "TextBox474"
        Me.TextBox474.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0491664409637451R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.TextBox474.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox474.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox474.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox474.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox474.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox474.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox474.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox474.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox474.Style.Color = System.Drawing.Color.White
        Me.TextBox474.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox474.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox474.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox474.Value = ",Turma"
        '
        'TextBox475
        '
        Me.TextBox475.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TextBox475.Name = "TextBox475"
        Me.TextBox475.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000002026557922R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.TextBox475.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox475.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox475.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox475.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox475.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox475.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox475.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox475.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox475.Style.Color = System.Drawing.Color.White
        Me.TextBox475.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox475.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox475.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox475.Value = "Ano"
        '
        'TextBox476
        '
        Me.TextBox476.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6003003120422363R), Telerik.Reporting.Drawing.Unit.Cm(0.7000503540039062R))
        Me.TextBox476.Name = "TextBox476"
        Me.TextBox476.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7477937340736389R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox476.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox476.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox476.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox476.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox476.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox476.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox476.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox476.Style.Color = System.Drawing.Color.White
        Me.TextBox476.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox476.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox476.Value = " "
        '
        'TextBox477
        '
        Me.TextBox477.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.500901937484741R), Telerik.Reporting.Drawing.Unit.Cm(0.6797975301742554R))
        Me.TextBox477.Name = "TextBox477"
        Me.TextBox477.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7977936863899231R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox477.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox477.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox477.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox477.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox477.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox477.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox477.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox477.Style.Color = System.Drawing.Color.White
        Me.TextBox477.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox477.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox477.Value = " "
        '
        'TextBox478
        '
        Me.TextBox478.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0015809758333489299R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox478.Name = "TextBox478"
        Me.TextBox478.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4987200498580933R), Telerik.Reporting.Drawing.Unit.Cm(0.5995001196861267R))
        Me.TextBox478.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox478.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox478.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox478.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox478.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox478.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox478.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox478.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox478.Style.Color = System.Drawing.Color.White
        Me.TextBox478.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox478.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox478.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox478.Value = "Ano Escolar "
        '
        'TextBox479
        '
        Me.TextBox479.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5005016326904297R), Telerik.Reporting.Drawing.Unit.Cm(0.09985017031431198R))
        Me.TextBox479.Name = "TextBox479"
        Me.TextBox479.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7977938652038574R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox479.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox479.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox479.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox479.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox479.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox479.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox479.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox479.Style.Color = System.Drawing.Color.White
        Me.TextBox479.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox479.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox479.Value = " "
        '
        'Panel43
        '
        Me.Panel43.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox428, Me.TextBox429, Me.TextBox430, Me.TextBox431, Me.TextBox432, Me.TextBox433, Me.TextBox434, Me.Panel44})
        Me.Panel43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.398853302001953R), Telerik.Reporting.Drawing.Unit.Cm(1.5399599075317383R))
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.501302719116211R), Telerik.Reporting.Drawing.Unit.Cm(1.7426961660385132R))
        Me.Panel43.StyleName = ""
        '
        'TextBox428
        '
        Me.TextBox428.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010039222979685292R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox428.Name = "TextBox428"
        Me.TextBox428.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox428.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox428.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox428.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox428.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox428.Style.Color = System.Drawing.Color.White
        Me.TextBox428.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox428.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox428.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox428.Value = "1ºP"
        '
        'TextBox429
        '
        Me.TextBox429.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.500300943851471R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox429.Name = "TextBox429"
        Me.TextBox429.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox429.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox429.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox429.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox429.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox429.Style.Color = System.Drawing.Color.White
        Me.TextBox429.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox429.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox429.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox429.Value = "2ºP"
        '
        'TextBox430
        '
        Me.TextBox430.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.000501275062561R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox430.Name = "TextBox430"
        Me.TextBox430.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox430.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox430.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox430.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox430.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox430.Style.Color = System.Drawing.Color.White
        Me.TextBox430.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox430.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox430.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox430.Value = "3ºP"
        '
        'TextBox431
        '
        Me.TextBox431.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.500701665878296R), Telerik.Reporting.Drawing.Unit.Cm(1.2003003358840942R))
        Me.TextBox431.Name = "TextBox431"
        Me.TextBox431.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox431.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox431.Style.BorderColor.Default = System.Drawing.Color.White
    End Sub
End Class
End Namespace
