Namespace Relatorios.Alunos
Partial Public Class S003_Sub_Alineas
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart2()
        '
        'TextBox529
        '
        Me.TextBox529.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox529.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox529.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox529.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox529.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox529.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox529.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox529.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox529.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox529.Style.Color = System.Drawing.Color.Navy
        Me.TextBox529.Style.Font.Bold = True
        Me.TextBox529.Style.Font.Name = "Arial"
        Me.TextBox529.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox529.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox529.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox529.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox529.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox529.Value = "CF"
        '
        'TextBox530
        '
        Me.TextBox530.Name = "TextBox530"
        Me.TextBox530.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001168251038R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox530.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox530.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox530.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox530.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox530.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox530.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox530.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox530.Style.Color = System.Drawing.Color.Navy
        Me.TextBox530.Style.Font.Bold = False
        Me.TextBox530.Style.Font.Name = "Arial"
        Me.TextBox530.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox530.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox530.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox530.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox530.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox530.StyleName = ""
        Me.TextBox530.Value = "AL"
        '
        'TextBox531
        '
        Me.TextBox531.Name = "TextBox531"
        Me.TextBox531.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.259999990463257R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox531.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox531.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox531.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox531.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox531.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox531.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox531.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox531.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox531.Style.Color = System.Drawing.Color.Navy
        Me.TextBox531.Style.Font.Name = "Arial"
        Me.TextBox531.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox531.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox531.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox531.Value = "= Fields.Disc3"
        '
        'TextBox532
        '
        Me.TextBox532.Name = "TextBox532"
        Me.TextBox532.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.259999990463257R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox532.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox532.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox532.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox532.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox532.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox532.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox532.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox532.Style.Color = System.Drawing.Color.Navy
        Me.TextBox532.Style.Font.Name = "Arial"
        Me.TextBox532.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox532.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox532.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox532.Value = "= Fields.TipoFormacao3"
        '
        'TextBox533
        '
        Me.TextBox533.Name = "TextBox533"
        Me.TextBox533.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001168251038R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox533.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox533.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox533.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox533.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox533.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox533.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox533.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox533.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox533.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox533.Style.Color = System.Drawing.Color.Navy
        Me.TextBox533.Style.Font.Bold = False
        Me.TextBox533.Style.Font.Name = "Arial"
        Me.TextBox533.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox533.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox533.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox533.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox533.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox533.Value = "FJ"
        '
        'TextBox534
        '
        Me.TextBox534.Name = "TextBox534"
        Me.TextBox534.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001168251038R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox534.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox534.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox534.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox534.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox534.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox534.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox534.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox534.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox534.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox534.Style.Color = System.Drawing.Color.Navy
        Me.TextBox534.Style.Font.Bold = False
        Me.TextBox534.Style.Font.Name = "Arial"
        Me.TextBox534.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox534.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox534.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox534.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox534.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox534.Value = "FI"
        '
        'TextBox535
        '
        Me.TextBox535.Name = "TextBox535"
        Me.TextBox535.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650003552436829R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox535.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox535.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox535.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox535.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox535.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox535.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox535.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox535.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox535.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox535.Style.Color = System.Drawing.Color.Navy
        Me.TextBox535.Style.Font.Bold = True
        Me.TextBox535.Style.Font.Name = "Arial"
        Me.TextBox535.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox535.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox535.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox535.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox535.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox535.Value = "CF"
        '
        'TextBox536
        '
        Me.TextBox536.Name = "TextBox536"
        Me.TextBox536.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001764297485R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox536.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox536.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox536.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox536.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox536.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox536.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox536.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox536.Style.Color = System.Drawing.Color.Navy
        Me.TextBox536.Style.Font.Bold = False
        Me.TextBox536.Style.Font.Name = "Arial"
        Me.TextBox536.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox536.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox536.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox536.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox536.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox536.StyleName = ""
        Me.TextBox536.Value = "AL"
        '
        'TextBox537
        '
        Me.TextBox537.Name = "TextBox537"
        Me.TextBox537.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.260000705718994R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox537.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox537.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox537.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox537.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox537.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox537.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox537.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox537.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox537.Style.Color = System.Drawing.Color.Navy
        Me.TextBox537.Style.Font.Name = "Arial"
        Me.TextBox537.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox537.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox537.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox537.Value = "= Fields.Disc4"
        '
        'TextBox538
        '
        Me.TextBox538.Name = "TextBox538"
        Me.TextBox538.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.260000705718994R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox538.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox538.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox538.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox538.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox538.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox538.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox538.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox538.Style.Color = System.Drawing.Color.Navy
        Me.TextBox538.Style.Font.Name = "Arial"
        Me.TextBox538.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox538.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox538.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox538.Value = "= Fields.TipoFormacao4"
        '
        'TextBox539
        '
        Me.TextBox539.Name = "TextBox539"
        Me.TextBox539.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001168251038R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox539.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox539.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox539.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox539.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox539.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox539.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox539.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox539.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox539.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox539.Style.Color = System.Drawing.Color.Navy
        Me.TextBox539.Style.Font.Bold = False
        Me.TextBox539.Style.Font.Name = "Arial"
        Me.TextBox539.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox539.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox539.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox539.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox539.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox539.Value = "FJ"
        '
        'TextBox540
        '
        Me.TextBox540.Name = "TextBox540"
        Me.TextBox540.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001168251038R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox540.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox540.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox540.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox540.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox540.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox540.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox540.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox540.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox540.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox540.Style.Color = System.Drawing.Color.Navy
        Me.TextBox540.Style.Font.Bold = False
        Me.TextBox540.Style.Font.Name = "Arial"
        Me.TextBox540.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox540.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox540.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox540.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox540.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox540.Value = "FI"
        '
        'TextBox541
        '
        Me.TextBox541.Name = "TextBox541"
        Me.TextBox541.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001168251038R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox541.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox541.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox541.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox541.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox541.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox541.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox541.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox541.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox541.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox541.Style.Color = System.Drawing.Color.Navy
        Me.TextBox541.Style.Font.Bold = True
        Me.TextBox541.Style.Font.Name = "Arial"
        Me.TextBox541.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox541.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox541.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox541.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox541.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox541.Value = "CF"
        '
        'TextBox542
        '
        Me.TextBox542.Name = "TextBox542"
        Me.TextBox542.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001168251038R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox542.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox542.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox542.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox542.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox542.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox542.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox542.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox542.Style.Color = System.Drawing.Color.Navy
        Me.TextBox542.Style.Font.Bold = False
        Me.TextBox542.Style.Font.Name = "Arial"
        Me.TextBox542.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox542.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox542.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox542.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox542.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox542.StyleName = ""
        Me.TextBox542.Value = "AL"
        '
        'TextBox543
        '
        Me.TextBox543.Name = "TextBox543"
        Me.TextBox543.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.260000467300415R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox543.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox543.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox543.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox543.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox543.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox543.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox543.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox543.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox543.Style.Color = System.Drawing.Color.Navy
        Me.TextBox543.Style.Font.Name = "Arial"
        Me.TextBox543.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox543.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox543.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox543.Value = "= Fields.Disc5"
        '
        'TextBox544
        '
        Me.TextBox544.Name = "TextBox544"
        Me.TextBox544.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.260000467300415R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox544.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox544.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox544.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox544.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox544.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox544.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox544.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox544.Style.Color = System.Drawing.Color.Navy
        Me.TextBox544.Style.Font.Name = "Arial"
        Me.TextBox544.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox544.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox544.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox544.Value = "= Fields.TipoFormacao5"
        '
        'TextBox545
        '
        Me.TextBox545.Name = "TextBox545"
        Me.TextBox545.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.565000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox545.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox545.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox545.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox545.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox545.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox545.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox545.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox545.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox545.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox545.Style.Color = System.Drawing.Color.Navy
        Me.TextBox545.Style.Font.Bold = False
        Me.TextBox545.Style.Font.Name = "Arial"
        Me.TextBox545.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox545.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox545.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox545.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox545.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox545.Value = "FJ"
        '
        'TextBox546
        '
        Me.TextBox546.Name = "TextBox546"
        Me.TextBox546.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.565000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox546.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox546.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox546.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox546.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox546.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox546.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox546.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox546.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox546.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox546.Style.Color = System.Drawing.Color.Navy
        Me.TextBox546.Style.Font.Bold = False
        Me.TextBox546.Style.Font.Name = "Arial"
        Me.TextBox546.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox546.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox546.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox546.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox546.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox546.Value = "FI"
        '
        'TextBox547
        '
        Me.TextBox547.Name = "TextBox547"
        Me.TextBox547.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.565000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox547.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox547.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox547.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox547.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox547.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox547.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox547.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox547.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox547.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox547.Style.Color = System.Drawing.Color.Navy
        Me.TextBox547.Style.Font.Bold = True
        Me.TextBox547.Style.Font.Name = "Arial"
        Me.TextBox547.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox547.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox547.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox547.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox547.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox547.Value = "CF"
        '
        'TextBox548
        '
        Me.TextBox548.Name = "TextBox548"
        Me.TextBox548.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5649999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox548.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox548.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox548.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox548.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox548.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox548.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox548.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox548.Style.Color = System.Drawing.Color.Navy
        Me.TextBox548.Style.Font.Bold = False
        Me.TextBox548.Style.Font.Name = "Arial"
        Me.TextBox548.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox548.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox548.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox548.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox548.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox548.StyleName = ""
        Me.TextBox548.Value = "AL"
        '
        'TextBox549
        '
        Me.TextBox549.Name = "TextBox549"
        Me.TextBox549.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.260000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox549.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox549.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox549.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox549.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox549.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox549.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox549.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox549.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox549.Style.Color = System.Drawing.Color.Navy
        Me.TextBox549.Style.Font.Name = "Arial"
        Me.TextBox549.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox549.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox549.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox549.Value = "= Fields.Disc6"
        '
        'TextBox550
        '
        Me.TextBox550.Name = "TextBox550"
        Me.TextBox550.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.260000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox550.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox550.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox550.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox550.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox550.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox550.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox550.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox550.Style.Color = System.Drawing.Color.Navy
        Me.TextBox550.Style.Font.Name = "Arial"
        Me.TextBox550.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox550.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox550.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox550.Value = "= Fields.TipoFormacao6"
        '
        'TextBox551
        '
        Me.TextBox551.Name = "TextBox551"
        Me.TextBox551.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.565000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox551.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox551.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox551.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox551.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox551.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox551.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox551.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox551.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox551.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox551.Style.Color = System.Drawing.Color.Navy
        Me.TextBox551.Style.Font.Bold = False
        Me.TextBox551.Style.Font.Name = "Arial"
        Me.TextBox551.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox551.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox551.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox551.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox551.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox551.Value = "FJ"
        '
        'TextBox552
        '
        Me.TextBox552.Name = "TextBox552"
        Me.TextBox552.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.565000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox552.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox552.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox552.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox552.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox552.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox552.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox552.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox552.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox552.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox552.Style.Color = System.Drawing.Color.Navy
        Me.TextBox552.Style.Font.Bold = False
        Me.TextBox552.Style.Font.Name = "Arial"
        Me.TextBox552.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox552.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox552.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox552.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox552.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox552.Value = "FI"
        '
        'TextBox553
        '
        Me.TextBox553.Name = "TextBox553"
        Me.TextBox553.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5652061104774475R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox553.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox553.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox553.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox553.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox553.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox553.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox553.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox553.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox553.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox553.Style.Color = System.Drawing.Color.Navy
        Me.TextBox553.Style.Font.Bold = True
        Me.TextBox553.Style.Font.Name = "Arial"
        Me.TextBox553.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox553.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox553.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox553.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox553.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox553.Value = "CF"
        '
        'TextBox554
        '
        Me.TextBox554.Name = "TextBox554"
        Me.TextBox554.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.565000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox554.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox554.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox554.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox554.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox554.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox554.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox554.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox554.Style.Color = System.Drawing.Color.Navy
        Me.TextBox554.Style.Font.Bold = False
        Me.TextBox554.Style.Font.Name = "Arial"
        Me.TextBox554.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox554.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
    End Sub

End Class
End Namespace
