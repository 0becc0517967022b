Namespace Relatorios.Alunos
Partial Class S003_Sub_FinalSemAlineas
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Me.TextBox696 = New Telerik.Reporting.TextBox()
        Me.TextBox697 = New Telerik.Reporting.TextBox()
        Me.TextBox698 = New Telerik.Reporting.TextBox()
        Me.TextBox699 = New Telerik.Reporting.TextBox()
        Me.TextBox711 = New Telerik.Reporting.TextBox()
        Me.TextBox712 = New Telerik.Reporting.TextBox()
        Me.TextBox713 = New Telerik.Reporting.TextBox()
        Me.TextBox714 = New Telerik.Reporting.TextBox()
        Me.TextBox715 = New Telerik.Reporting.TextBox()
        Me.TextBox628 = New Telerik.Reporting.TextBox()
        Me.TextBox629 = New Telerik.Reporting.TextBox()
        Me.TextBox630 = New Telerik.Reporting.TextBox()
        Me.TextBox631 = New Telerik.Reporting.TextBox()
        Me.TextBox632 = New Telerik.Reporting.TextBox()
        Me.TextBox633 = New Telerik.Reporting.TextBox()
        Me.TextBox634 = New Telerik.Reporting.TextBox()
        Me.TextBox635 = New Telerik.Reporting.TextBox()
        Me.TextBox636 = New Telerik.Reporting.TextBox()
        Me.TextBox637 = New Telerik.Reporting.TextBox()
        Me.TextBox638 = New Telerik.Reporting.TextBox()
        Me.TextBox639 = New Telerik.Reporting.TextBox()
        Me.TextBox640 = New Telerik.Reporting.TextBox()
        Me.TextBox641 = New Telerik.Reporting.TextBox()
        Me.TextBox642 = New Telerik.Reporting.TextBox()
        Me.TextBox643 = New Telerik.Reporting.TextBox()
        Me.TextBox644 = New Telerik.Reporting.TextBox()
        Me.TextBox645 = New Telerik.Reporting.TextBox()
        Me.TextBox646 = New Telerik.Reporting.TextBox()
        Me.TextBox647 = New Telerik.Reporting.TextBox()
        Me.TextBox648 = New Telerik.Reporting.TextBox()
        Me.TextBox649 = New Telerik.Reporting.TextBox()
        Me.TextBox650 = New Telerik.Reporting.TextBox()
        Me.TextBox651 = New Telerik.Reporting.TextBox()
        Me.TextBox652 = New Telerik.Reporting.TextBox()
        Me.TextBox653 = New Telerik.Reporting.TextBox()
        Me.TextBox654 = New Telerik.Reporting.TextBox()
        Me.TextBox655 = New Telerik.Reporting.TextBox()
        Me.TextBox656 = New Telerik.Reporting.TextBox()
        Me.TextBox657 = New Telerik.Reporting.TextBox()
        Me.TextBox658 = New Telerik.Reporting.TextBox()
        Me.TextBox659 = New Telerik.Reporting.TextBox()
        Me.TextBox660 = New Telerik.Reporting.TextBox()
        Me.TextBox661 = New Telerik.Reporting.TextBox()
        Me.TextBox662 = New Telerik.Reporting.TextBox()
        Me.TextBox663 = New Telerik.Reporting.TextBox()
        Me.TextBox664 = New Telerik.Reporting.TextBox()
        Me.TextBox665 = New Telerik.Reporting.TextBox()
        Me.TextBox666 = New Telerik.Reporting.TextBox()
        Me.TextBox667 = New Telerik.Reporting.TextBox()
        Me.TextBox668 = New Telerik.Reporting.TextBox()
        Me.TextBox669 = New Telerik.Reporting.TextBox()
        Me.TextBox670 = New Telerik.Reporting.TextBox()
        Me.TextBox671 = New Telerik.Reporting.TextBox()
        Me.TextBox672 = New Telerik.Reporting.TextBox()
        Me.TextBox673 = New Telerik.Reporting.TextBox()
        Me.TextBox674 = New Telerik.Reporting.TextBox()
        Me.TextBox675 = New Telerik.Reporting.TextBox()
        Me.TextBox676 = New Telerik.Reporting.TextBox()
        Me.TextBox677 = New Telerik.Reporting.TextBox()
        Me.TextBox678 = New Telerik.Reporting.TextBox()
        Me.TextBox679 = New Telerik.Reporting.TextBox()
        Me.TextBox680 = New Telerik.Reporting.TextBox()
        Me.TextBox681 = New Telerik.Reporting.TextBox()
        Me.TextBox682 = New Telerik.Reporting.TextBox()
        Me.TextBox683 = New Telerik.Reporting.TextBox()
        Me.TextBox684 = New Telerik.Reporting.TextBox()
        Me.TextBox685 = New Telerik.Reporting.TextBox()
        Me.TextBox687 = New Telerik.Reporting.TextBox()
        Me.TextBox688 = New Telerik.Reporting.TextBox()
        Me.grpFooterFinalSemAlineas = New Telerik.Reporting.GroupFooterSection()
        Me.Table5 = New Telerik.Reporting.Table()
        Me.TextBox590 = New Telerik.Reporting.TextBox()
        Me.TextBox686 = New Telerik.Reporting.TextBox()
        Me.TextBox689 = New Telerik.Reporting.TextBox()
        Me.TextBox690 = New Telerik.Reporting.TextBox()
        Me.TextBox691 = New Telerik.Reporting.TextBox()
        Me.TextBox692 = New Telerik.Reporting.TextBox()
        Me.TextBox693 = New Telerik.Reporting.TextBox()
        Me.TextBox694 = New Telerik.Reporting.TextBox()
        Me.TextBox695 = New Telerik.Reporting.TextBox()
        Me.grpHeaderFinalSemAlineas = New Telerik.Reporting.GroupHeaderSection()
        Me.Table4 = New Telerik.Reporting.Table()
        Me.TextBox583 = New Telerik.Reporting.TextBox()
        Me.TextBox584 = New Telerik.Reporting.TextBox()
        Me.TextBox585 = New Telerik.Reporting.TextBox()
        Me.TextBox586 = New Telerik.Reporting.TextBox()
        Me.TextBox587 = New Telerik.Reporting.TextBox()
        Me.TextBox588 = New Telerik.Reporting.TextBox()
        Me.TextBox589 = New Telerik.Reporting.TextBox()
        Me.TextBox591 = New Telerik.Reporting.TextBox()
        Me.TextBox592 = New Telerik.Reporting.TextBox()
        Me.TextBox593 = New Telerik.Reporting.TextBox()
        Me.TextBox594 = New Telerik.Reporting.TextBox()
        Me.TextBox595 = New Telerik.Reporting.TextBox()
        Me.TextBox596 = New Telerik.Reporting.TextBox()
        Me.TextBox597 = New Telerik.Reporting.TextBox()
        Me.TextBox598 = New Telerik.Reporting.TextBox()
        Me.TextBox599 = New Telerik.Reporting.TextBox()
        Me.TextBox600 = New Telerik.Reporting.TextBox()
        Me.TextBox601 = New Telerik.Reporting.TextBox()
        Me.TextBox602 = New Telerik.Reporting.TextBox()
        Me.TextBox603 = New Telerik.Reporting.TextBox()
        Me.TextBox604 = New Telerik.Reporting.TextBox()
        Me.TextBox605 = New Telerik.Reporting.TextBox()
        Me.TextBox606 = New Telerik.Reporting.TextBox()
        Me.TextBox607 = New Telerik.Reporting.TextBox()
        Me.TextBox608 = New Telerik.Reporting.TextBox()
        Me.TextBox609 = New Telerik.Reporting.TextBox()
        Me.TextBox610 = New Telerik.Reporting.TextBox()
        Me.TextBox611 = New Telerik.Reporting.TextBox()
        Me.TextBox612 = New Telerik.Reporting.TextBox()
        Me.TextBox613 = New Telerik.Reporting.TextBox()
        Me.TextBox614 = New Telerik.Reporting.TextBox()
        Me.TextBox615 = New Telerik.Reporting.TextBox()
        Me.TextBox616 = New Telerik.Reporting.TextBox()
        Me.TextBox617 = New Telerik.Reporting.TextBox()
        Me.TextBox618 = New Telerik.Reporting.TextBox()
        Me.TextBox619 = New Telerik.Reporting.TextBox()
        Me.TextBox620 = New Telerik.Reporting.TextBox()
        Me.TextBox621 = New Telerik.Reporting.TextBox()
        Me.TextBox622 = New Telerik.Reporting.TextBox()
        Me.TextBox623 = New Telerik.Reporting.TextBox()
        Me.TextBox624 = New Telerik.Reporting.TextBox()
        Me.TextBox625 = New Telerik.Reporting.TextBox()
        Me.TextBox626 = New Telerik.Reporting.TextBox()
        Me.TextBox627 = New Telerik.Reporting.TextBox()
        Me.TextBox121 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox696
        '
        Me.TextBox696.Name = "TextBox696"
        Me.TextBox696.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5599999427795410R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox696.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox696.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox696.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox696.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox696.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox696.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox696.Style.Color = System.Drawing.Color.Navy
        Me.TextBox696.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox696.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox696.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox696.Value = ""
        '
        'TextBox697
        '
        Me.TextBox697.Multiline = False
        Me.TextBox697.Name = "TextBox697"
        Me.TextBox697.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2601578235626221R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox697.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox697.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox697.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox697.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox697.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox697.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox697.Style.Color = System.Drawing.Color.Navy
        Me.TextBox697.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox697.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox697.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox697.Value = "= Fields.Disc1doCabecalho"
        '
        'TextBox698
        '
        Me.TextBox698.Multiline = False
        Me.TextBox698.Name = "TextBox698"
        Me.TextBox698.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1809306144714355R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox698.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox698.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox698.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox698.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox698.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox698.Style.Color = System.Drawing.Color.Navy
        Me.TextBox698.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox698.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox698.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox698.Value = "= Fields.Disc2doCabecalho"
        '
        'TextBox699
        '
        Me.TextBox699.Multiline = False
        Me.TextBox699.Name = "TextBox699"
        Me.TextBox699.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1807816028594971R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox699.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox699.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox699.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox699.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox699.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox699.Style.Color = System.Drawing.Color.Navy
        Me.TextBox699.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox699.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox699.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox699.StyleName = ""
        Me.TextBox699.Value = "= Fields.Disc3doCabecalho"
        '
        'TextBox711
        '
        Me.TextBox711.Multiline = False
        Me.TextBox711.Name = "TextBox711"
        Me.TextBox711.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2338764667510986R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox711.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox711.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox711.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox711.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox711.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox711.Style.Color = System.Drawing.Color.Navy
        Me.TextBox711.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox711.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox711.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox711.StyleName = ""
        Me.TextBox711.Value = "= Fields.Disc4doCabecalho"
        '
        'TextBox712
        '
        Me.TextBox712.Multiline = False
        Me.TextBox712.Name = "TextBox712"
        Me.TextBox712.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.154381513595581R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox712.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox712.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox712.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox712.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox712.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox712.Style.Color = System.Drawing.Color.Navy
        Me.TextBox712.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox712.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox712.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox712.StyleName = ""
        Me.TextBox712.Value = "= Fields.Disc5doCabecalho"
        '
        'TextBox713
        '
        Me.TextBox713.Multiline = False
        Me.TextBox713.Name = "TextBox713"
        Me.TextBox713.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2337870597839355R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox713.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox713.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox713.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox713.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox713.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox713.Style.Color = System.Drawing.Color.Navy
        Me.TextBox713.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox713.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox713.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox713.StyleName = ""
        Me.TextBox713.Value = "= Fields.Disc6doCabecalho"
        '
        'TextBox714
        '
        Me.TextBox714.Multiline = False
        Me.TextBox714.Name = "TextBox714"
        Me.TextBox714.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2337868213653564R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox714.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox714.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox714.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox714.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox714.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox714.Style.Color = System.Drawing.Color.Navy
        Me.TextBox714.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox714.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox714.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox714.StyleName = ""
        Me.TextBox714.Value = "= Fields.Disc7doCabecalho"
        '
        'TextBox715
        '
        Me.TextBox715.Multiline = False
        Me.TextBox715.Name = "TextBox715"
        Me.TextBox715.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.154411792755127R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox715.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox715.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox715.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox715.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox715.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox715.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox715.Style.Color = System.Drawing.Color.Navy
        Me.TextBox715.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox715.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox715.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox715.StyleName = ""
        Me.TextBox715.Value = "= Fields.Disc8doCabecalho"
        '
        'TextBox628
        '
        Me.TextBox628.Name = "TextBox628"
        Me.TextBox628.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9499995112419128R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.TextBox628.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox628.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox628.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox628.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox628.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox628.Style.Color = System.Drawing.Color.Navy
        Me.TextBox628.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox628.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox628.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox628.Value = "Nº Matric."
        '
        'TextBox629
        '
        Me.TextBox629.Name = "TextBox629"
        Me.TextBox629.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5558362007141113R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.TextBox629.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox629.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox629.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox629.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox629.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox629.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox629.Style.Color = System.Drawing.Color.Navy
        Me.TextBox629.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox629.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox629.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox629.Value = "Nome"
        '
        'TextBox630
        '
        Me.TextBox630.Name = "TextBox630"
        Me.TextBox630.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox630.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox630.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox630.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox630.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox630.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox630.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox630.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox630.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox630.Style.Color = System.Drawing.Color.Navy
        Me.TextBox630.Style.Font.Bold = False
        Me.TextBox630.Style.Font.Name = "Arial"
        Me.TextBox630.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox630.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox630.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox630.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox630.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox630.Value = "FJ"
        '
        'TextBox631
        '
        Me.TextBox631.Name = "TextBox631"
        Me.TextBox631.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox631.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox631.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox631.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox631.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox631.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox631.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox631.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox631.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox631.Style.Color = System.Drawing.Color.Navy
        Me.TextBox631.Style.Font.Bold = False
        Me.TextBox631.Style.Font.Name = "Arial"
        Me.TextBox631.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox631.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox631.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox631.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox631.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox631.Value = "FI"
        '
        'TextBox632
        '
        Me.TextBox632.Name = "TextBox632"
        Me.TextBox632.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox632.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox632.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox632.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox632.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox632.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox632.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox632.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox632.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox632.Style.Color = System.Drawing.Color.Navy
        Me.TextBox632.Style.Font.Bold = True
        Me.TextBox632.Style.Font.Name = "Arial"
        Me.TextBox632.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox632.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox632.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox632.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox632.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox632.Value = "CF"
        '
        'TextBox633
        '
        Me.TextBox633.Name = "TextBox633"
        Me.TextBox633.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox633.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox633.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox633.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox633.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox633.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox633.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox633.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox633.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox633.Style.Color = System.Drawing.Color.Navy
        Me.TextBox633.Style.Font.Bold = True
        Me.TextBox633.Style.Font.Name = "Arial"
        Me.TextBox633.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox633.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox633.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox633.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox633.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox633.Value = "CIF"
        '
        'TextBox634
        '
        Me.TextBox634.Name = "TextBox634"
        Me.TextBox634.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox634.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox634.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox634.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox634.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox634.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox634.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox634.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox634.Style.Color = System.Drawing.Color.Navy
        Me.TextBox634.Style.Font.Bold = True
        Me.TextBox634.Style.Font.Name = "Arial"
        Me.TextBox634.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox634.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox634.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox634.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox634.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox634.Value = "AV"
        '
        'TextBox635
        '
        Me.TextBox635.Name = "TextBox635"
        Me.TextBox635.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox635.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox635.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox635.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox635.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox635.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox635.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox635.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox635.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox635.Style.Color = System.Drawing.Color.Navy
        Me.TextBox635.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox635.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox635.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox635.Value = "= Fields.Disc1"
        '
        'TextBox636
        '
        Me.TextBox636.Name = "TextBox636"
        Me.TextBox636.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox636.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox636.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox636.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox636.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox636.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox636.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox636.Style.Color = System.Drawing.Color.Navy
        Me.TextBox636.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox636.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox636.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox636.Value = "= Fields.TipoFormacao1"
        '
        'TextBox637
        '
        Me.TextBox637.Name = "TextBox637"
        Me.TextBox637.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox637.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox637.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox637.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox637.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox637.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox637.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox637.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox637.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox637.Style.Color = System.Drawing.Color.Navy
        Me.TextBox637.Style.Font.Bold = False
        Me.TextBox637.Style.Font.Name = "Arial"
        Me.TextBox637.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox637.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox637.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox637.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox637.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox637.Value = "FJ"
        '
        'TextBox638
        '
        Me.TextBox638.Name = "TextBox638"
        Me.TextBox638.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox638.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox638.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox638.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox638.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox638.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox638.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox638.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox638.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox638.Style.Color = System.Drawing.Color.Navy
        Me.TextBox638.Style.Font.Bold = False
        Me.TextBox638.Style.Font.Name = "Arial"
        Me.TextBox638.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox638.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox638.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox638.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox638.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox638.Value = "FI"
        '
        'TextBox639
        '
        Me.TextBox639.Name = "TextBox639"
        Me.TextBox639.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox639.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox639.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox639.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox639.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox639.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox639.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox639.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox639.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox639.Style.Color = System.Drawing.Color.Navy
        Me.TextBox639.Style.Font.Bold = True
        Me.TextBox639.Style.Font.Name = "Arial"
        Me.TextBox639.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox639.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox639.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox639.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox639.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox639.Value = "CF"
        '
        'TextBox640
        '
        Me.TextBox640.Name = "TextBox640"
        Me.TextBox640.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox640.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox640.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox640.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox640.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox640.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox640.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox640.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox640.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox640.Style.Color = System.Drawing.Color.Navy
        Me.TextBox640.Style.Font.Bold = True
        Me.TextBox640.Style.Font.Name = "Arial"
        Me.TextBox640.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox640.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox640.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox640.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox640.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox640.Value = "CIF"
        '
        'TextBox641
        '
        Me.TextBox641.Name = "TextBox641"
        Me.TextBox641.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox641.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox641.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox641.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox641.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox641.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox641.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox641.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox641.Style.Color = System.Drawing.Color.Navy
        Me.TextBox641.Style.Font.Bold = True
        Me.TextBox641.Style.Font.Name = "Arial"
        Me.TextBox641.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox641.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox641.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox641.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox641.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox641.Value = "AV"
        '
        'TextBox642
        '
        Me.TextBox642.Name = "TextBox642"
        Me.TextBox642.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox642.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox642.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox642.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox642.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox642.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox642.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox642.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox642.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox642.Style.Color = System.Drawing.Color.Navy
        Me.TextBox642.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox642.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox642.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox642.Value = "= Fields.Disc2"
        '
        'TextBox643
        '
        Me.TextBox643.Name = "TextBox643"
        Me.TextBox643.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox643.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox643.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox643.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox643.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox643.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox643.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox643.Style.Color = System.Drawing.Color.Navy
        Me.TextBox643.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox643.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox643.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox643.Value = "= Fields.TipoFormacao2"
        '
        'TextBox644
        '
        Me.TextBox644.Name = "TextBox644"
        Me.TextBox644.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox644.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox644.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox644.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox644.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox644.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox644.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox644.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox644.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox644.Style.Color = System.Drawing.Color.Navy
        Me.TextBox644.Style.Font.Bold = False
        Me.TextBox644.Style.Font.Name = "Arial"
        Me.TextBox644.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox644.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox644.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox644.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox644.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox644.Value = "FJ"
        '
        'TextBox645
        '
        Me.TextBox645.Name = "TextBox645"
        Me.TextBox645.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox645.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox645.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox645.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox645.Style.BorderColor.Left = System.Drawing.Color.White
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
End Namespace
