Namespace Relatorios.Alunos
Partial Class EB152_ComAverbamento
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart4()
        '
        'txtNota4
        '
        Me.txtNota4.Style.Color = System.Drawing.Color.Black
        Me.txtNota4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota4.Value = ""
        '
        'txtNota5
        '
        Me.txtNota5.CanGrow = False
        Me.txtNota5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.2002010345458984R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota5.Name = "txtNota5"
        Me.txtNota5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNota5.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota5.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota5.Style.Color = System.Drawing.Color.Black
        Me.txtNota5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota5.Value = ""
        '
        'txtNota7
        '
        Me.txtNota7.CanGrow = False
        Me.txtNota7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.7002010345458984R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota7.Name = "txtNota7"
        Me.txtNota7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75000035762786865R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNota7.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota7.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota7.Style.Color = System.Drawing.Color.Black
        Me.txtNota7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota7.Value = ""
        '
        'txtNota6
        '
        Me.txtNota6.CanGrow = False
        Me.txtNota6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.9504022598266602R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota6.Name = "txtNota6"
        Me.txtNota6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74959737062454224R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNota6.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota6.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota6.Style.Color = System.Drawing.Color.Black
        Me.txtNota6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota6.Value = ""
        '
        'txtNota10
        '
        Me.txtNota10.CanGrow = False
        Me.txtNota10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.950403213500977R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota10.Name = "txtNota10"
        Me.txtNota10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79979950189590454R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNota10.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota10.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota10.Style.Color = System.Drawing.Color.Black
        Me.txtNota10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota10.Value = ""
        '
        'txtNota11
        '
        Me.txtNota11.CanGrow = False
        Me.txtNota11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.750402450561523R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota11.Name = "txtNota11"
        Me.txtNota11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74960201978683472R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNota11.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota11.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota11.Style.Color = System.Drawing.Color.Black
        Me.txtNota11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota11.Value = ""
        '
        'txtNota9
        '
        Me.txtNota9.CanGrow = False
        Me.txtNota9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.200201988220215R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota9.Name = "txtNota9"
        Me.txtNota9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75000035762786865R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNota9.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota9.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota9.Style.Color = System.Drawing.Color.Black
        Me.txtNota9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota9.Value = ""
        '
        'txtNota8
        '
        Me.txtNota8.CanGrow = False
        Me.txtNota8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.450405120849609R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota8.Name = "txtNota8"
        Me.txtNota8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7498000860214233R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNota8.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota8.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota8.Style.Color = System.Drawing.Color.Black
        Me.txtNota8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota8.Value = ""
        '
        'txtNota12
        '
        Me.txtNota12.CanGrow = False
        Me.txtNota12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.500205039978027R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota12.Name = "txtNota12"
        Me.txtNota12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74999821186065674R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNota12.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota12.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota12.Style.Color = System.Drawing.Color.Black
        Me.txtNota12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota12.Value = ""
        '
        'txtNota21
        '
        Me.txtNota21.CanGrow = False
        Me.txtNota21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.400600433349609R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota21.Name = "txtNota21"
        Me.txtNota21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74960809946060181R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNota21.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota21.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota21.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota21.Style.Color = System.Drawing.Color.Black
        Me.txtNota21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota21.Value = ""
        '
        'txtNota17
        '
        Me.txtNota17.CanGrow = False
        Me.txtNota17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.350404739379883R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota17.Name = "txtNota17"
        Me.txtNota17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7983519434928894R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNota17.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota17.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota17.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota17.Style.Color = System.Drawing.Color.Black
        Me.txtNota17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota17.Value = ""
        '
        'txtNota18
        '
        Me.txtNota18.CanGrow = False
        Me.txtNota18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.150403976440430R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota18.Name = "txtNota18"
        Me.txtNota18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74960762262344360R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNota18.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota18.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota18.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota18.Style.Color = System.Drawing.Color.Black
        Me.txtNota18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota18.Value = ""
        '
        'txtNota20
        '
        Me.txtNota20.CanGrow = False
        Me.txtNota20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.650403976440430R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota20.Name = "txtNota20"
        Me.txtNota20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNota20.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota20.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota20.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota20.Style.Color = System.Drawing.Color.Black
        Me.txtNota20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota20.Value = ""
        '
        'txtNota19
        '
        Me.txtNota19.CanGrow = False
        Me.txtNota19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.900201797485352R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota19.Name = "txtNota19"
        Me.txtNota19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74960762262344360R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNota19.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota19.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota19.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota19.Style.Color = System.Drawing.Color.Black
        Me.txtNota19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota19.Value = ""
        '
        'txtNota15
        '
        Me.txtNota15.CanGrow = False
        Me.txtNota15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.800604820251465R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota15.Name = "txtNota15"
        Me.txtNota15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNota15.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota15.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota15.Style.Color = System.Drawing.Color.Black
        Me.txtNota15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota15.Value = ""
        '
        'txtNota16
        '
        Me.txtNota16.CanGrow = False
        Me.txtNota16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.550806045532227R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota16.Name = "txtNota16"
        Me.txtNota16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79939895868301392R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNota16.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota16.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota16.Style.Color = System.Drawing.Color.Black
        Me.txtNota16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota16.Value = ""
        '
        'txtNota14
        '
        Me.txtNota14.CanGrow = False
        Me.txtNota14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.050402641296387R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota14.Name = "txtNota14"
        Me.txtNota14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNota14.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota14.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota14.Style.Color = System.Drawing.Color.Black
        Me.txtNota14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota14.Value = ""
        '
        'txtNota13
        '
        Me.txtNota13.CanGrow = False
        Me.txtNota13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.250805854797363R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota13.Name = "txtNota13"
        Me.txtNota13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79939657449722290R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNota13.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota13.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota13.Style.Color = System.Drawing.Color.Black
        Me.txtNota13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota13.Value = ""
        '
        'txtNota23
        '
        Me.txtNota23.CanGrow = False
        Me.txtNota23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.901000976562500R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota23.Name = "txtNota23"
        Me.txtNota23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74960595369338989R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNota23.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota23.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota23.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota23.Style.Color = System.Drawing.Color.Black
        Me.txtNota23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota23.Value = ""
        '
        'txtNota22
        '
        Me.txtNota22.CanGrow = False
        Me.txtNota22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.150403976440430R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota22.Name = "txtNota22"
        Me.txtNota22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74999982118606567R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNota22.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota22.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota22.Style.Color = System.Drawing.Color.Black
        Me.txtNota22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota22.Value = ""
        '
        'txtNota40
        '
        Me.txtNota40.CanGrow = False
        Me.txtNota40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.650806427001953R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota40.Name = "txtNota40"
        Me.txtNota40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79938924312591553R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNota40.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota40.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota40.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota40.Style.Color = System.Drawing.Color.Black
        Me.txtNota40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota40.Value = ""
        '
        'txtNota39
        '
        Me.txtNota39.CanGrow = False
        Me.txtNota39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(33.900604248046875R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota39.Name = "txtNota39"
        Me.txtNota39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNota39.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota39.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota39.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota39.Style.Color = System.Drawing.Color.Black
        Me.txtNota39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota39.Value = ""
        '
        'txtNota37
        '
        Me.txtNota37.CanGrow = False
        Me.txtNota37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.400604248046875R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota37.Name = "txtNota37"
        Me.txtNota37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74959903955459595R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNota37.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota37.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota37.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota37.Style.Color = System.Drawing.Color.Black
        Me.txtNota37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota37.Value = ""
        '
        'txtNota38
        '
        Me.txtNota38.CanGrow = False
        Me.txtNota38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(33.150402069091797R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota38.Name = "txtNota38"
        Me.txtNota38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74999952316284180R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNota38.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota38.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota38.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota38.Style.Color = System.Drawing.Color.Black
        Me.txtNota38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota38.Value = ""
        '
        'txtNota42
        '
        Me.txtNota42.CanGrow = False
        Me.txtNota42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.200595855712891R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota42.Name = "txtNota42"
        Me.txtNota42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74960809946060181R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNota42.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota42.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota42.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota42.Style.Color = System.Drawing.Color.Black
        Me.txtNota42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota42.Value = ""
        '
        'txtNota41
        '
        Me.txtNota41.CanGrow = False
        Me.txtNota41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.450401306152344R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota41.Name = "txtNota41"
        Me.txtNota41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74999952316284180R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNota41.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota41.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota41.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota41.Style.Color = System.Drawing.Color.Black
        Me.txtNota41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota41.Value = ""
        '
        'txtNota32
        '
        Me.txtNota32.CanGrow = False
        Me.txtNota32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.650802612304688R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota32.Name = "txtNota32"
        Me.txtNota32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74959903955459595R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNota32.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota32.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota32.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota32.Style.Color = System.Drawing.Color.Black
        Me.txtNota32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota32.Value = ""
        '
        'txtNota33
        '
        Me.txtNota33.CanGrow = False
        Me.txtNota33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(29.400999069213867R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota33.Name = "txtNota33"
        Me.txtNota33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74959951639175415R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNota33.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota33.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota33.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota33.Style.Color = System.Drawing.Color.Black
        Me.txtNota33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota33.Value = ""
        '
        'txtNota35
        '
        Me.txtNota35.CanGrow = False
        Me.txtNota35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.904998779296875R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota35.Name = "txtNota35"
        Me.txtNota35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74520379304885864R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNota35.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota35.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota35.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota35.Style.Color = System.Drawing.Color.Black
        Me.txtNota35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota35.Value = ""
        '
        'txtNota34
        '
        Me.txtNota34.CanGrow = False
        Me.txtNota34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.150800704956055R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota34.Name = "txtNota34"
        Me.txtNota34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74959951639175415R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNota34.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota34.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota34.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota34.Style.Color = System.Drawing.Color.Black
        Me.txtNota34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota34.Value = ""
        '
        'txtNota36
        '
        Me.txtNota36.CanGrow = False
        Me.txtNota36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.650804519653320R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota36.Name = "txtNota36"
        Me.txtNota36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74959951639175415R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNota36.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota36.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota36.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota36.Style.Color = System.Drawing.Color.Black
        Me.txtNota36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota36.Value = ""
        '
        'txtNota31
        '
        Me.txtNota31.CanGrow = False
        Me.txtNota31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.901002883911133R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota31.Name = "txtNota31"
        Me.txtNota31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74959951639175415R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNota31.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota31.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota31.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota31.Style.Color = System.Drawing.Color.Black
        Me.txtNota31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota31.Value = ""
        '
        'txtNota27
        '
        Me.txtNota27.CanGrow = False
        Me.txtNota27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.900596618652344R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota27.Name = "txtNota27"
        Me.txtNota27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74960708618164063R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNota27.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota27.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota27.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota27.Style.Color = System.Drawing.Color.Black
        Me.txtNota27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota27.Value = ""
        '
        'txtNota28
        '
        Me.txtNota28.CanGrow = False
        Me.txtNota28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.65080451965332R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota28.Name = "txtNota28"
        Me.txtNota28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.749599039554596R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNota28.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota28.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota28.Style.Color = System.Drawing.Color.Black
        Me.txtNota28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota28.Value = ""
        '
        'txtNota30
        '
        Me.txtNota30.CanGrow = False
    End Sub
End Class
End Namespace
