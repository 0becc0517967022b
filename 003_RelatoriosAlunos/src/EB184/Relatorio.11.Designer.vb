Namespace Relatorios.Alunos.EB184
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart15()
        Me.TextBox361.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox361.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox361.Style.Color = System.Drawing.Color.White
        Me.TextBox361.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox361.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox361.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox361.Value = "2ºP"
        '
        'TextBox362
        '
        Me.TextBox362.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0005012750625610R), Telerik.Reporting.Drawing.Unit.Cm(1.2001000642776489R))
        Me.TextBox362.Name = "TextBox362"
        Me.TextBox362.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.54239583015441895R))
        Me.TextBox362.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox362.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox362.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox362.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox362.Style.Color = System.Drawing.Color.White
        Me.TextBox362.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox362.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox362.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox362.Value = "3ºP"
        '
        'TextBox363
        '
        Me.TextBox363.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5007016658782959R), Telerik.Reporting.Drawing.Unit.Cm(1.2003003358840942R))
        Me.TextBox363.Name = "TextBox363"
        Me.TextBox363.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.54239583015441895R))
        Me.TextBox363.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox363.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox363.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox363.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox363.Style.Color = System.Drawing.Color.White
        Me.TextBox363.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox363.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox363.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox363.Value = "CE"
        '
        'TextBox364
        '
        Me.TextBox364.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0009021759033203R), Telerik.Reporting.Drawing.Unit.Cm(1.2001000642776489R))
        Me.TextBox364.Name = "TextBox364"
        Me.TextBox364.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.54239583015441895R))
        Me.TextBox364.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox364.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox364.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox364.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox364.Style.Color = System.Drawing.Color.White
        Me.TextBox364.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox364.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox364.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox364.Value = "CI"
        '
        'TextBox365
        '
        Me.TextBox365.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5011024475097656R), Telerik.Reporting.Drawing.Unit.Cm(1.2001000642776489R))
        Me.TextBox365.Name = "TextBox365"
        Me.TextBox365.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.54239583015441895R))
        Me.TextBox365.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox365.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox365.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox365.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox365.Style.Color = System.Drawing.Color.White
        Me.TextBox365.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox365.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox365.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox365.Value = "FT"
        '
        'TextBox366
        '
        Me.TextBox366.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0013024806976318R), Telerik.Reporting.Drawing.Unit.Cm(1.2001000642776489R))
        Me.TextBox366.Name = "TextBox366"
        Me.TextBox366.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5421955585479736R))
        Me.TextBox366.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox366.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox366.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox366.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox366.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox366.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox366.Style.Color = System.Drawing.Color.White
        Me.TextBox366.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox366.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox366.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox366.Value = "FI"
        '
        'Panel38
        '
        Me.Panel38.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox367, Me.TextBox368, Me.TextBox369, Me.TextBox370, Me.TextBox371, Me.TextBox372})
        Me.Panel38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0017037073848769069R), Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R))
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4996991157531738R), Telerik.Reporting.Drawing.Unit.Cm(1.199799895286560R))
        Me.Panel38.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Panel38.Style.BorderColor.Default = System.Drawing.Color.White
        Me.Panel38.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel38.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel38.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.4000000059604645R)
        Me.Panel38.StyleName = ""
        '
        'TextBox367
        '
        Me.TextBox367.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4515352249145508R), Telerik.Reporting.Drawing.Unit.Cm(0.59980022907257080R))
        Me.TextBox367.Name = "TextBox367"
        Me.TextBox367.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0491664409637451R), Telerik.Reporting.Drawing.Unit.Cm(0.59989982843399048R))
        Me.TextBox367.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox367.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox367.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox367.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox367.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox367.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox367.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox367.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox367.Style.Color = System.Drawing.Color.White
        Me.TextBox367.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox367.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox367.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox367.Value = ",Turma"
        '
        'TextBox368
        '
        Me.TextBox368.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.59980022907257080R))
        Me.TextBox368.Name = "TextBox368"
        Me.TextBox368.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000020265579224R), Telerik.Reporting.Drawing.Unit.Cm(0.59989982843399048R))
        Me.TextBox368.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox368.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox368.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox368.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox368.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox368.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox368.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox368.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox368.Style.Color = System.Drawing.Color.White
        Me.TextBox368.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox368.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox368.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox368.Value = "Ano"
        '
        'TextBox369
        '
        Me.TextBox369.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.60030031204223633R), Telerik.Reporting.Drawing.Unit.Cm(0.67979753017425537R))
        Me.TextBox369.Name = "TextBox369"
        Me.TextBox369.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74902963638305664R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox369.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox369.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox369.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox369.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox369.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox369.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox369.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox369.Style.Color = System.Drawing.Color.White
        Me.TextBox369.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox369.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox369.Value = " "
        '
        'TextBox370
        '
        Me.TextBox370.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.500901937484741R), Telerik.Reporting.Drawing.Unit.Cm(0.67979723215103149R))
        Me.TextBox370.Name = "TextBox370"
        Me.TextBox370.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7973931431770325R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox370.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox370.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox370.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox370.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox370.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox370.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox370.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox370.Style.Color = System.Drawing.Color.White
        Me.TextBox370.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox370.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox370.Value = " "
        '
        'TextBox371
        '
        Me.TextBox371.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0015809758333489299R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox371.Name = "TextBox371"
        Me.TextBox371.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4987200498580933R), Telerik.Reporting.Drawing.Unit.Cm(0.59950011968612671R))
        Me.TextBox371.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox371.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox371.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox371.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox371.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox371.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox371.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox371.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox371.Style.Color = System.Drawing.Color.White
        Me.TextBox371.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox371.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox371.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox371.Value = "Ano Escolar "
        '
        'TextBox372
        '
        Me.TextBox372.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5005010366439819R), Telerik.Reporting.Drawing.Unit.Cm(0.099849902093410492R))
        Me.TextBox372.Name = "TextBox372"
        Me.TextBox372.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7977938652038574R), Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R))
        Me.TextBox372.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox372.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox372.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox372.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox372.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox372.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox372.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox372.Style.Color = System.Drawing.Color.White
        Me.TextBox372.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox372.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox372.Value = " "
        '
        'Panel39
        '
        Me.Panel39.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox373, Me.TextBox374, Me.TextBox375, Me.TextBox376, Me.TextBox377, Me.TextBox378, Me.TextBox379, Me.Panel40})
        Me.Panel39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.3902773857116699R), Telerik.Reporting.Drawing.Unit.Cm(1.5404506921768188R))
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5013027191162109R), Telerik.Reporting.Drawing.Unit.Cm(1.7426961660385132R))
        Me.Panel39.StyleName = ""
        '
        'TextBox373
        '
        Me.TextBox373.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010039222979685292R), Telerik.Reporting.Drawing.Unit.Cm(1.2001000642776489R))
        Me.TextBox373.Name = "TextBox373"
        Me.TextBox373.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.54239583015441895R))
        Me.TextBox373.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox373.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox373.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox373.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox373.Style.Color = System.Drawing.Color.White
        Me.TextBox373.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox373.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox373.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox373.Value = "1ºP"
        '
        'TextBox374
        '
        Me.TextBox374.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.50030094385147095R), Telerik.Reporting.Drawing.Unit.Cm(1.2001000642776489R))
        Me.TextBox374.Name = "TextBox374"
        Me.TextBox374.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.54239583015441895R))
        Me.TextBox374.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox374.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox374.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox374.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox374.Style.Color = System.Drawing.Color.White
        Me.TextBox374.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox374.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox374.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox374.Value = "2ºP"
        '
        'TextBox375
        '
        Me.TextBox375.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0005012750625610R), Telerik.Reporting.Drawing.Unit.Cm(1.2001000642776489R))
        Me.TextBox375.Name = "TextBox375"
        Me.TextBox375.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.54239583015441895R))
        Me.TextBox375.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox375.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox375.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox375.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox375.Style.Color = System.Drawing.Color.White
        Me.TextBox375.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox375.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox375.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox375.Value = "3ºP"
        '
        'TextBox376
        '
        Me.TextBox376.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5007016658782959R), Telerik.Reporting.Drawing.Unit.Cm(1.2003003358840942R))
        Me.TextBox376.Name = "TextBox376"
        Me.TextBox376.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.54239583015441895R))
        Me.TextBox376.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox376.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox376.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox376.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox376.Style.Color = System.Drawing.Color.White
        Me.TextBox376.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox376.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox376.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox376.Value = "CE"
        '
        'TextBox377
        '
        Me.TextBox377.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0009021759033203R), Telerik.Reporting.Drawing.Unit.Cm(1.2001000642776489R))
        Me.TextBox377.Name = "TextBox377"
        Me.TextBox377.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.54239583015441895R))
        Me.TextBox377.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox377.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox377.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox377.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox377.Style.Color = System.Drawing.Color.White
        Me.TextBox377.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox377.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox377.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox377.Value = "CI"
        '
        'TextBox378
        '
        Me.TextBox378.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5011024475097656R), Telerik.Reporting.Drawing.Unit.Cm(1.2001000642776489R))
        Me.TextBox378.Name = "TextBox378"
        Me.TextBox378.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.54239583015441895R))
        Me.TextBox378.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox378.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox378.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox378.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox378.Style.Color = System.Drawing.Color.White
        Me.TextBox378.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox378.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox378.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox378.Value = "FT"
        '
        'TextBox379
        '
        Me.TextBox379.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0013024806976318R), Telerik.Reporting.Drawing.Unit.Cm(1.2001000642776489R))
        Me.TextBox379.Name = "TextBox379"
        Me.TextBox379.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5421955585479736R))
        Me.TextBox379.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox379.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox379.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox379.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox379.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox379.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox379.Style.Color = System.Drawing.Color.White
        Me.TextBox379.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox379.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox379.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox379.Value = "FI"
        '
        'Panel40
        '
        Me.Panel40.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox380, Me.TextBox381, Me.TextBox382, Me.TextBox383, Me.TextBox384, Me.TextBox385})
        Me.Panel40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0017037073848769069R), Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R))
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4996991157531738R), Telerik.Reporting.Drawing.Unit.Cm(1.199799895286560R))
        Me.Panel40.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Panel40.Style.BorderColor.Default = System.Drawing.Color.White
        Me.Panel40.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel40.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel40.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.4000000059604645R)
        Me.Panel40.StyleName = ""
        '
        'TextBox380
        '
        Me.TextBox380.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4515352249145508R), Telerik.Reporting.Drawing.Unit.Cm(0.59980022907257080R))
        Me.TextBox380.Name = "TextBox380"
        Me.TextBox380.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0491664409637451R), Telerik.Reporting.Drawing.Unit.Cm(0.59989982843399048R))
        Me.TextBox380.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox380.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox380.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox380.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox380.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox380.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox380.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox380.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox380.Style.Color = System.Drawing.Color.White
        Me.TextBox380.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox380.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox380.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox380.Value = ",Turma"
        '
        'TextBox381
        '
        Me.TextBox381.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.59980022907257080R))
        Me.TextBox381.Name = "TextBox381"
        Me.TextBox381.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000020265579224R), Telerik.Reporting.Drawing.Unit.Cm(0.59989982843399048R))
        Me.TextBox381.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox381.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox381.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox381.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox381.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox381.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox381.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox381.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox381.Style.Color = System.Drawing.Color.White
        Me.TextBox381.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox381.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox381.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox381.Value = "Ano"
        '
        'TextBox382
        '
        Me.TextBox382.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.60030031204223633R), Telerik.Reporting.Drawing.Unit.Cm(0.67979753017425537R))
        Me.TextBox382.Name = "TextBox382"
        Me.TextBox382.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74902963638305664R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox382.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox382.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox382.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox382.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox382.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox382.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox382.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox382.Style.Color = System.Drawing.Color.White
        Me.TextBox382.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox382.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox382.Value = " "
        '
        'TextBox383
        '
        Me.TextBox383.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.500901937484741R), Telerik.Reporting.Drawing.Unit.Cm(0.67979723215103149R))
        Me.TextBox383.Name = "TextBox383"
        Me.TextBox383.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7973931431770325R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox383.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox383.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox383.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox383.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox383.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox383.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox383.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox383.Style.Color = System.Drawing.Color.White
        Me.TextBox383.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox383.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox383.Value = " "
        '
        'TextBox384
        '
        Me.TextBox384.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0015809758333489299R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox384.Name = "TextBox384"
        Me.TextBox384.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4987200498580933R), Telerik.Reporting.Drawing.Unit.Cm(0.59950011968612671R))
        Me.TextBox384.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox384.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox384.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox384.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox384.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox384.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox384.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox384.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox384.Style.Color = System.Drawing.Color.White
        Me.TextBox384.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox384.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox384.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox384.Value = "Ano Escolar "
        '
        'TextBox385
        '
        Me.TextBox385.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5005010366439819R), Telerik.Reporting.Drawing.Unit.Cm(0.099849902093410492R))
        Me.TextBox385.Name = "TextBox385"
        Me.TextBox385.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7977938652038574R), Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R))
        Me.TextBox385.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox385.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox385.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox385.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox385.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox385.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox385.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox385.Style.Color = System.Drawing.Color.White
        Me.TextBox385.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox385.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox385.Value = " "
        '
        'Panel41
        '
        Me.Panel41.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox386, Me.TextBox387, Me.TextBox388, Me.TextBox389, Me.TextBox390, Me.TextBox391, Me.TextBox392, Me.Panel42})
        Me.Panel41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.8977777957916260R), Telerik.Reporting.Drawing.Unit.Cm(1.5404506921768188R))
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5013027191162109R), Telerik.Reporting.Drawing.Unit.Cm(1.7426961660385132R))
        Me.Panel41.StyleName = ""
        '
        'TextBox386
        '
        Me.TextBox386.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010039222979685292R), Telerik.Reporting.Drawing.Unit.Cm(1.2001000642776489R))
        Me.TextBox386.Name = "TextBox386"
        Me.TextBox386.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.54239583015441895R))
        Me.TextBox386.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox386.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox386.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox386.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox386.Style.Color = System.Drawing.Color.White
        Me.TextBox386.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox386.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox386.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox386.Value = "1ºP"
        '
        'TextBox387
        '
        Me.TextBox387.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.50030094385147095R), Telerik.Reporting.Drawing.Unit.Cm(1.2001000642776489R))
        Me.TextBox387.Name = "TextBox387"
        Me.TextBox387.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.54239583015441895R))
        Me.TextBox387.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox387.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox387.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox387.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox387.Style.Color = System.Drawing.Color.White
        Me.TextBox387.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox387.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox387.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox387.Value = "2ºP"
        '
        'TextBox388
        '
        Me.TextBox388.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0005012750625610R), Telerik.Reporting.Drawing.Unit.Cm(1.2001000642776489R))
        Me.TextBox388.Name = "TextBox388"
        Me.TextBox388.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.54239583015441895R))
        Me.TextBox388.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox388.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox388.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox388.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox388.Style.Color = System.Drawing.Color.White
        Me.TextBox388.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox388.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox388.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox388.Value = "3ºP"
        '
        'TextBox389
        '
        Me.TextBox389.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5007016658782959R), Telerik.Reporting.Drawing.Unit.Cm(1.2003003358840942R))
        Me.TextBox389.Name = "TextBox389"
        Me.TextBox389.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.54239583015441895R))
        Me.TextBox389.Style.BackgroundColor = System.Drawing.Color.Navy
    End Sub

End Class
End Namespace
