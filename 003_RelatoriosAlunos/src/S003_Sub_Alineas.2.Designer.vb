Namespace Relatorios.Alunos
Partial Public Class S003_Sub_Alineas
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Me.TextBox574 = New Telerik.Reporting.TextBox()
        Me.TextBox575 = New Telerik.Reporting.TextBox()
        Me.TextBox576 = New Telerik.Reporting.TextBox()
        Me.TextBox577 = New Telerik.Reporting.TextBox()
        Me.TextBox578 = New Telerik.Reporting.TextBox()
        Me.TextBox579 = New Telerik.Reporting.TextBox()
        Me.TextBox580 = New Telerik.Reporting.TextBox()
        Me.TextBox581 = New Telerik.Reporting.TextBox()
        Me.TextBox582 = New Telerik.Reporting.TextBox()
        Me.TextBox513 = New Telerik.Reporting.TextBox()
        Me.TextBox514 = New Telerik.Reporting.TextBox()
        Me.TextBox515 = New Telerik.Reporting.TextBox()
        Me.TextBox516 = New Telerik.Reporting.TextBox()
        Me.TextBox517 = New Telerik.Reporting.TextBox()
        Me.TextBox518 = New Telerik.Reporting.TextBox()
        Me.TextBox519 = New Telerik.Reporting.TextBox()
        Me.TextBox520 = New Telerik.Reporting.TextBox()
        Me.TextBox521 = New Telerik.Reporting.TextBox()
        Me.TextBox522 = New Telerik.Reporting.TextBox()
        Me.TextBox523 = New Telerik.Reporting.TextBox()
        Me.TextBox524 = New Telerik.Reporting.TextBox()
        Me.TextBox525 = New Telerik.Reporting.TextBox()
        Me.TextBox526 = New Telerik.Reporting.TextBox()
        Me.TextBox527 = New Telerik.Reporting.TextBox()
        Me.TextBox528 = New Telerik.Reporting.TextBox()
        Me.TextBox529 = New Telerik.Reporting.TextBox()
        Me.TextBox530 = New Telerik.Reporting.TextBox()
        Me.TextBox531 = New Telerik.Reporting.TextBox()
        Me.TextBox532 = New Telerik.Reporting.TextBox()
        Me.TextBox533 = New Telerik.Reporting.TextBox()
        Me.TextBox534 = New Telerik.Reporting.TextBox()
        Me.TextBox535 = New Telerik.Reporting.TextBox()
        Me.TextBox536 = New Telerik.Reporting.TextBox()
        Me.TextBox537 = New Telerik.Reporting.TextBox()
        Me.TextBox538 = New Telerik.Reporting.TextBox()
        Me.TextBox539 = New Telerik.Reporting.TextBox()
        Me.TextBox540 = New Telerik.Reporting.TextBox()
        Me.TextBox541 = New Telerik.Reporting.TextBox()
        Me.TextBox542 = New Telerik.Reporting.TextBox()
        Me.TextBox543 = New Telerik.Reporting.TextBox()
        Me.TextBox544 = New Telerik.Reporting.TextBox()
        Me.TextBox545 = New Telerik.Reporting.TextBox()
        Me.TextBox546 = New Telerik.Reporting.TextBox()
        Me.TextBox547 = New Telerik.Reporting.TextBox()
        Me.TextBox548 = New Telerik.Reporting.TextBox()
        Me.TextBox549 = New Telerik.Reporting.TextBox()
        Me.TextBox550 = New Telerik.Reporting.TextBox()
        Me.TextBox551 = New Telerik.Reporting.TextBox()
        Me.TextBox552 = New Telerik.Reporting.TextBox()
        Me.TextBox553 = New Telerik.Reporting.TextBox()
        Me.TextBox554 = New Telerik.Reporting.TextBox()
        Me.TextBox555 = New Telerik.Reporting.TextBox()
        Me.TextBox556 = New Telerik.Reporting.TextBox()
        Me.TextBox557 = New Telerik.Reporting.TextBox()
        Me.TextBox558 = New Telerik.Reporting.TextBox()
        Me.TextBox559 = New Telerik.Reporting.TextBox()
        Me.TextBox560 = New Telerik.Reporting.TextBox()
        Me.TextBox561 = New Telerik.Reporting.TextBox()
        Me.TextBox562 = New Telerik.Reporting.TextBox()
        Me.TextBox563 = New Telerik.Reporting.TextBox()
        Me.TextBox564 = New Telerik.Reporting.TextBox()
        Me.grpFooterAlineas = New Telerik.Reporting.GroupFooterSection()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox565 = New Telerik.Reporting.TextBox()
        Me.TextBox566 = New Telerik.Reporting.TextBox()
        Me.TextBox567 = New Telerik.Reporting.TextBox()
        Me.TextBox568 = New Telerik.Reporting.TextBox()
        Me.TextBox569 = New Telerik.Reporting.TextBox()
        Me.TextBox570 = New Telerik.Reporting.TextBox()
        Me.TextBox571 = New Telerik.Reporting.TextBox()
        Me.TextBox572 = New Telerik.Reporting.TextBox()
        Me.TextBox573 = New Telerik.Reporting.TextBox()
        Me.grpHeaderAlineas = New Telerik.Reporting.GroupHeaderSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox471 = New Telerik.Reporting.TextBox()
        Me.TextBox479 = New Telerik.Reporting.TextBox()
        Me.TextBox481 = New Telerik.Reporting.TextBox()
        Me.TextBox482 = New Telerik.Reporting.TextBox()
        Me.TextBox483 = New Telerik.Reporting.TextBox()
        Me.TextBox484 = New Telerik.Reporting.TextBox()
        Me.TextBox485 = New Telerik.Reporting.TextBox()
        Me.TextBox486 = New Telerik.Reporting.TextBox()
        Me.TextBox487 = New Telerik.Reporting.TextBox()
        Me.TextBox488 = New Telerik.Reporting.TextBox()
        Me.TextBox489 = New Telerik.Reporting.TextBox()
        Me.TextBox490 = New Telerik.Reporting.TextBox()
        Me.TextBox491 = New Telerik.Reporting.TextBox()
        Me.TextBox492 = New Telerik.Reporting.TextBox()
        Me.TextBox493 = New Telerik.Reporting.TextBox()
        Me.TextBox494 = New Telerik.Reporting.TextBox()
        Me.TextBox495 = New Telerik.Reporting.TextBox()
        Me.TextBox496 = New Telerik.Reporting.TextBox()
        Me.TextBox497 = New Telerik.Reporting.TextBox()
        Me.TextBox498 = New Telerik.Reporting.TextBox()
        Me.TextBox499 = New Telerik.Reporting.TextBox()
        Me.TextBox500 = New Telerik.Reporting.TextBox()
        Me.TextBox501 = New Telerik.Reporting.TextBox()
        Me.TextBox502 = New Telerik.Reporting.TextBox()
        Me.TextBox503 = New Telerik.Reporting.TextBox()
        Me.TextBox504 = New Telerik.Reporting.TextBox()
        Me.TextBox505 = New Telerik.Reporting.TextBox()
        Me.TextBox506 = New Telerik.Reporting.TextBox()
        Me.TextBox507 = New Telerik.Reporting.TextBox()
        Me.TextBox508 = New Telerik.Reporting.TextBox()
        Me.TextBox509 = New Telerik.Reporting.TextBox()
        Me.TextBox510 = New Telerik.Reporting.TextBox()
        Me.TextBox511 = New Telerik.Reporting.TextBox()
        Me.TextBox512 = New Telerik.Reporting.TextBox()
        Me.TextBox121 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox574
        '
        Me.TextBox574.Name = "TextBox574"
        Me.TextBox574.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.070000171661377R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox574.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox574.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox574.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox574.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox574.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox574.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox574.Style.Color = System.Drawing.Color.Navy
        Me.TextBox574.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox574.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox574.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox574.Value = ""
        '
        'TextBox575
        '
        Me.TextBox575.Multiline = False
        Me.TextBox575.Name = "TextBox575"
        Me.TextBox575.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.286618947982788R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox575.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox575.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox575.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox575.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox575.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox575.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox575.Style.Color = System.Drawing.Color.Navy
        Me.TextBox575.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox575.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox575.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox575.Value = "= Fields.Disc1doCabecalho"
        '
        'TextBox576
        '
        Me.TextBox576.Multiline = False
        Me.TextBox576.Name = "TextBox576"
        Me.TextBox576.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.313256025314331R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox576.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox576.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox576.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox576.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox576.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox576.Style.Color = System.Drawing.Color.Navy
        Me.TextBox576.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox576.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox576.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox576.Value = "= Fields.Disc2doCabecalho"
        '
        'TextBox577
        '
        Me.TextBox577.Multiline = False
        Me.TextBox577.Name = "TextBox577"
        Me.TextBox577.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.233793020248413R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox577.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox577.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox577.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox577.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox577.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox577.Style.Color = System.Drawing.Color.Navy
        Me.TextBox577.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox577.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox577.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox577.StyleName = ""
        Me.TextBox577.Value = "= Fields.Disc3doCabecalho"
        '
        'TextBox578
        '
        Me.TextBox578.Multiline = False
        Me.TextBox578.Name = "TextBox578"
        Me.TextBox578.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2867958545684814R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox578.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox578.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox578.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox578.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox578.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox578.Style.Color = System.Drawing.Color.Navy
        Me.TextBox578.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox578.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox578.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox578.StyleName = ""
        Me.TextBox578.Value = "= Fields.Disc4doCabecalho"
        '
        'TextBox579
        '
        Me.TextBox579.Multiline = False
        Me.TextBox579.Name = "TextBox579"
        Me.TextBox579.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2602784633636475R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox579.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox579.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox579.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox579.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox579.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox579.Style.Color = System.Drawing.Color.Navy
        Me.TextBox579.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox579.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox579.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox579.StyleName = ""
        Me.TextBox579.Value = "= Fields.Disc5doCabecalho"
        '
        'TextBox580
        '
        Me.TextBox580.Multiline = False
        Me.TextBox580.Name = "TextBox580"
        Me.TextBox580.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2602784633636475R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox580.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox580.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox580.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox580.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox580.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox580.Style.Color = System.Drawing.Color.Navy
        Me.TextBox580.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox580.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox580.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox580.StyleName = ""
        Me.TextBox580.Value = "= Fields.Disc6doCabecalho"
        '
        'TextBox581
        '
        Me.TextBox581.Multiline = False
        Me.TextBox581.Name = "TextBox581"
        Me.TextBox581.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2073326110839844R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox581.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox581.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox581.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox581.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox581.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox581.Style.Color = System.Drawing.Color.Navy
        Me.TextBox581.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox581.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox581.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox581.StyleName = ""
        Me.TextBox581.Value = "= Fields.Disc7doCabecalho"
        '
        'TextBox582
        '
        Me.TextBox582.Multiline = False
        Me.TextBox582.Name = "TextBox582"
        Me.TextBox582.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.260338068008423R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox582.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox582.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox582.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox582.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox582.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox582.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox582.Style.Color = System.Drawing.Color.Navy
        Me.TextBox582.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox582.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox582.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox582.StyleName = ""
        Me.TextBox582.Value = "= Fields.Disc8doCabecalho"
        '
        'TextBox513
        '
        Me.TextBox513.Name = "TextBox513"
        Me.TextBox513.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.949998140335083R), Telerik.Reporting.Drawing.Unit.Cm(1.200000286102295R))
        Me.TextBox513.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox513.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox513.Style.BorderColor.Left = System.Drawing.Color.LightGray
        Me.TextBox513.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox513.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox513.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox513.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox513.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox513.Style.Color = System.Drawing.Color.Navy
        Me.TextBox513.Style.Font.Name = "Arial"
        Me.TextBox513.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox513.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox513.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox513.Value = "Nº Matric."
        '
        'TextBox514
        '
        Me.TextBox514.Name = "TextBox514"
        Me.TextBox514.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.069999694824219R), Telerik.Reporting.Drawing.Unit.Cm(1.200000286102295R))
        Me.TextBox514.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox514.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox514.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox514.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox514.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox514.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox514.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox514.Style.Color = System.Drawing.Color.Navy
        Me.TextBox514.Style.Font.Name = "Arial"
        Me.TextBox514.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox514.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox514.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox514.Value = "NOME"
        '
        'TextBox515
        '
        Me.TextBox515.Name = "TextBox515"
        Me.TextBox515.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5649999380111694R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox515.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox515.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox515.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox515.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox515.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox515.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox515.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox515.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox515.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox515.Style.Color = System.Drawing.Color.Navy
        Me.TextBox515.Style.Font.Bold = False
        Me.TextBox515.Style.Font.Name = "Arial"
        Me.TextBox515.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox515.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox515.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox515.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox515.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox515.Value = "FJ"
        '
        'TextBox516
        '
        Me.TextBox516.Name = "TextBox516"
        Me.TextBox516.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5649999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox516.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox516.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox516.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox516.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox516.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox516.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox516.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox516.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox516.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox516.Style.Color = System.Drawing.Color.Navy
        Me.TextBox516.Style.Font.Bold = False
        Me.TextBox516.Style.Font.Name = "Arial"
        Me.TextBox516.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox516.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox516.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox516.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox516.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox516.Value = "FI"
        '
        'TextBox517
        '
        Me.TextBox517.Name = "TextBox517"
        Me.TextBox517.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001168251038R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox517.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox517.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox517.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox517.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox517.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox517.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox517.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox517.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox517.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox517.Style.Color = System.Drawing.Color.Navy
        Me.TextBox517.Style.Font.Bold = True
        Me.TextBox517.Style.Font.Name = "Arial"
        Me.TextBox517.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox517.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox517.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox517.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox517.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox517.Value = "CF"
        '
        'TextBox518
        '
        Me.TextBox518.Name = "TextBox518"
        Me.TextBox518.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001764297485R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox518.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox518.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox518.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox518.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox518.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox518.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox518.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox518.Style.Color = System.Drawing.Color.Navy
        Me.TextBox518.Style.Font.Bold = False
        Me.TextBox518.Style.Font.Name = "Arial"
        Me.TextBox518.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox518.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox518.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox518.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox518.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox518.StyleName = ""
        Me.TextBox518.Value = "AL"
        '
        'TextBox519
        '
        Me.TextBox519.Name = "TextBox519"
        Me.TextBox519.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.260000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox519.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox519.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox519.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox519.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox519.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox519.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox519.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox519.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox519.Style.Color = System.Drawing.Color.Navy
        Me.TextBox519.Style.Font.Name = "Arial"
        Me.TextBox519.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox519.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox519.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox519.Value = "= Fields.Disc1"
        '
        'TextBox520
        '
        Me.TextBox520.Name = "TextBox520"
        Me.TextBox520.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.260000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox520.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox520.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox520.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox520.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox520.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox520.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox520.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox520.Style.Color = System.Drawing.Color.Navy
        Me.TextBox520.Style.Font.Name = "Arial"
        Me.TextBox520.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox520.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox520.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox520.Value = "= Fields.TipoFormacao1"
        '
        'TextBox521
        '
        Me.TextBox521.Name = "TextBox521"
        Me.TextBox521.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001764297485R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox521.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox521.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox521.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox521.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox521.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox521.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox521.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox521.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox521.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox521.Style.Color = System.Drawing.Color.Navy
        Me.TextBox521.Style.Font.Bold = False
        Me.TextBox521.Style.Font.Name = "Arial"
        Me.TextBox521.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox521.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox521.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox521.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox521.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox521.Value = "FJ"
        '
        'TextBox522
        '
        Me.TextBox522.Name = "TextBox522"
        Me.TextBox522.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001168251038R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox522.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox522.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox522.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox522.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox522.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox522.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox522.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox522.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox522.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox522.Style.Color = System.Drawing.Color.Navy
        Me.TextBox522.Style.Font.Bold = False
        Me.TextBox522.Style.Font.Name = "Arial"
        Me.TextBox522.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox522.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox522.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox522.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox522.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox522.Value = "FI"
        '
        'TextBox523
        '
        Me.TextBox523.Name = "TextBox523"
        Me.TextBox523.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001168251038R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox523.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox523.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox523.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox523.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox523.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox523.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox523.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox523.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox523.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox523.Style.Color = System.Drawing.Color.Navy
        Me.TextBox523.Style.Font.Bold = True
        Me.TextBox523.Style.Font.Name = "Arial"
        Me.TextBox523.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox523.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox523.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox523.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox523.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox523.Value = "CF"
        '
        'TextBox524
        '
        Me.TextBox524.Name = "TextBox524"
        Me.TextBox524.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001168251038R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox524.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox524.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox524.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox524.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox524.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox524.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox524.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox524.Style.Color = System.Drawing.Color.Navy
        Me.TextBox524.Style.Font.Bold = False
        Me.TextBox524.Style.Font.Name = "Arial"
        Me.TextBox524.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox524.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox524.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox524.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox524.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox524.StyleName = ""
        Me.TextBox524.Value = "AL"
        '
        'TextBox525
        '
        Me.TextBox525.Name = "TextBox525"
        Me.TextBox525.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.260000467300415R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox525.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox525.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox525.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox525.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox525.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox525.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox525.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox525.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox525.Style.Color = System.Drawing.Color.Navy
        Me.TextBox525.Style.Font.Name = "Arial"
        Me.TextBox525.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox525.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox525.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox525.Value = "= Fields.Disc2"
        '
        'TextBox526
        '
        Me.TextBox526.Name = "TextBox526"
        Me.TextBox526.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.260000467300415R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox526.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox526.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox526.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox526.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox526.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox526.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox526.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox526.Style.Color = System.Drawing.Color.Navy
        Me.TextBox526.Style.Font.Name = "Arial"
        Me.TextBox526.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox526.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox526.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox526.Value = "= Fields.TipoFormacao2"
        '
        'TextBox527
        '
        Me.TextBox527.Name = "TextBox527"
        Me.TextBox527.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5649999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox527.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox527.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox527.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox527.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox527.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox527.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox527.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox527.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox527.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox527.Style.Color = System.Drawing.Color.Navy
        Me.TextBox527.Style.Font.Bold = False
        Me.TextBox527.Style.Font.Name = "Arial"
        Me.TextBox527.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox527.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox527.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox527.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox527.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox527.Value = "FJ"
        '
        'TextBox528
        '
        Me.TextBox528.Name = "TextBox528"
        Me.TextBox528.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5649999380111694R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox528.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox528.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox528.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox528.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox528.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox528.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox528.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox528.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox528.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox528.Style.Color = System.Drawing.Color.Navy
        Me.TextBox528.Style.Font.Bold = False
        Me.TextBox528.Style.Font.Name = "Arial"
        Me.TextBox528.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox528.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox528.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox528.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox528.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox528.Value = "FI"
        '
        'TextBox529
        '
        Me.TextBox529.Name = "TextBox529"
        Me.TextBox529.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5649999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
End Namespace
