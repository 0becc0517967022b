Namespace Relatorios.Alunos
Partial Public Class EB152
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart4()
        '
        'txtMod42
        '
        Me.txtMod42.Style.Color = System.Drawing.Color.Green
        Me.txtMod42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod42.Value = ""
        '
        'txtMod40
        '
        Me.txtMod40.CanGrow = False
        Me.txtMod40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.100006103515625R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod40.Name = "txtMod40"
        Me.txtMod40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79979407787323R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod40.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod40.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod40.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod40.Style.Color = System.Drawing.Color.Green
        Me.txtMod40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod40.Value = ""
        '
        'txtMod37
        '
        Me.txtMod37.CanGrow = False
        Me.txtMod37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.84980392456055R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod37.Name = "txtMod37"
        Me.txtMod37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod37.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod37.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod37.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod37.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod37.Style.Color = System.Drawing.Color.Green
        Me.txtMod37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod37.Value = ""
        '
        'txtMod39
        '
        Me.txtMod39.CanGrow = False
        Me.txtMod39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.35020446777344R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod39.Name = "txtMod39"
        Me.txtMod39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.749599039554596R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod39.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod39.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod39.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod39.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod39.Style.Color = System.Drawing.Color.Green
        Me.txtMod39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod39.Value = ""
        '
        'txtMod38
        '
        Me.txtMod38.CanGrow = False
        Me.txtMod38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(33.60000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod38.Name = "txtMod38"
        Me.txtMod38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod38.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod38.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod38.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod38.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod38.Style.Color = System.Drawing.Color.Green
        Me.txtMod38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod38.Value = ""
        '
        'txtNota3
        '
        Me.txtNota3.CanGrow = False
        Me.txtNota3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.149799346923828R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota3.Name = "txtNota3"
        Me.txtNota3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtNota3.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota3.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota3.Style.Color = System.Drawing.Color.Black
        Me.txtNota3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota3.Value = ""
        '
        'txtNota4
        '
        Me.txtNota4.CanGrow = False
        Me.txtNota4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.90000057220459R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota4.Name = "txtNota4"
        Me.txtNota4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7495994567871094R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtNota4.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota4.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota4.Style.Color = System.Drawing.Color.Black
        Me.txtNota4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota4.Value = ""
        '
        'txtNota5
        '
        Me.txtNota5.CanGrow = False
        Me.txtNota5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.649799346923828R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota5.Name = "txtNota5"
        Me.txtNota5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.149800300598145R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota7.Name = "txtNota7"
        Me.txtNota7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota6.Name = "txtNota6"
        Me.txtNota6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.749599814414978R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.399998664855957R), Telerik.Reporting.Drawing.Unit.Cm(1.0034068822860718R))
        Me.txtNota10.Name = "txtNota10"
        Me.txtNota10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7832649350166321R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.200401306152344R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota11.Name = "txtNota11"
        Me.txtNota11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496009469032288R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.649800300598145R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota9.Name = "txtNota9"
        Me.txtNota9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.900003433227539R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota8.Name = "txtNota8"
        Me.txtNota8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7498000860214233R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.950201034545898R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota12.Name = "txtNota12"
        Me.txtNota12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496009469032288R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.85019874572754R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota21.Name = "txtNota21"
        Me.txtNota21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496006488800049R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.75019645690918R), Telerik.Reporting.Drawing.Unit.Cm(1.0034071207046509R))
        Me.txtNota17.Name = "txtNota17"
        Me.txtNota17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7998000383377075R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.55019760131836R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota18.Name = "txtNota18"
        Me.txtNota18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7979466319084167R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.10000228881836R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota20.Name = "txtNota20"
        Me.txtNota20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.748142421245575R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.34980010986328R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota19.Name = "txtNota19"
        Me.txtNota19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7481434941291809R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.250202178955078R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota15.Name = "txtNota15"
        Me.txtNota15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.749599039554596R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0034071207046509R))
        Me.txtNota16.Name = "txtNota16"
        Me.txtNota16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota14.Name = "txtNota14"
        Me.txtNota14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.749599039554596R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.70000171661377R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota13.Name = "txtNota13"
        Me.txtNota13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7997981309890747R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.350204467773438R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota23.Name = "txtNota23"
        Me.txtNota23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496022582054138R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.60000228881836R), Telerik.Reporting.Drawing.Unit.Cm(1.0000994205474854R))
        Me.txtNota22.Name = "txtNota22"
        Me.txtNota22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.100006103515625R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota40.Name = "txtNota40"
        Me.txtNota40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79979407787323R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.35020446777344R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota39.Name = "txtNota39"
        Me.txtNota39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.749599039554596R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.84980392456055R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota37.Name = "txtNota37"
        Me.txtNota37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(33.60000228881836R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota38.Name = "txtNota38"
        Me.txtNota38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        Me.txtNota42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.65019989013672R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota42.Name = "txtNota42"
        Me.txtNota42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496054768562317R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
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
        'txtNota43
        '
        Me.txtNota43.CanGrow = False
        Me.txtNota43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(37.40000534057617R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota43.Name = "txtNota43"
        Me.txtNota43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499963045120239R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtNota43.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota43.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota43.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota43.Style.Color = System.Drawing.Color.Black
        Me.txtNota43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota43.Value = ""
        '
        'txtNota45
        '
        Me.txtNota45.CanGrow = False
        Me.txtNota45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(38.900001525878906R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota45.Name = "txtNota45"
        Me.txtNota45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtNota45.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota45.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota45.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota45.Style.Color = System.Drawing.Color.Black
        Me.txtNota45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota45.Value = ""
        '
        'txtNota44
        '
        Me.txtNota44.CanGrow = False
        Me.txtNota44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(38.150203704833984R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota44.Name = "txtNota44"
        Me.txtNota44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.749599039554596R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtNota44.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota44.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota44.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota44.Style.Color = System.Drawing.Color.Black
    End Sub

End Class
End Namespace
