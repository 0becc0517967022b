Namespace Relatorios.Alunos
Partial Class RelatorioA01C_SubTrimestral
    Inherits Telerik.Reporting.Report

    'NOTA: O procedimento a seguir é exigido pelo Telerik Reporting Designer
    'Pode ser modificado usando o Telerik Reporting Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox740 = New Telerik.Reporting.TextBox
        Me.TextBox741 = New Telerik.Reporting.TextBox
        Me.TextBox742 = New Telerik.Reporting.TextBox
        Me.TextBox743 = New Telerik.Reporting.TextBox
        Me.TextBox744 = New Telerik.Reporting.TextBox
        Me.TextBox745 = New Telerik.Reporting.TextBox
        Me.TextBox746 = New Telerik.Reporting.TextBox
        Me.TextBox747 = New Telerik.Reporting.TextBox
        Me.TextBox748 = New Telerik.Reporting.TextBox
        Me.TextBox749 = New Telerik.Reporting.TextBox
        Me.TextBox750 = New Telerik.Reporting.TextBox
        Me.TextBox751 = New Telerik.Reporting.TextBox
        Me.TextBox752 = New Telerik.Reporting.TextBox
        Me.TextBox753 = New Telerik.Reporting.TextBox
        Me.TextBox754 = New Telerik.Reporting.TextBox
        Me.TextBox755 = New Telerik.Reporting.TextBox
        Me.TextBox756 = New Telerik.Reporting.TextBox
        Me.TextBox757 = New Telerik.Reporting.TextBox
        Me.TextBox758 = New Telerik.Reporting.TextBox
        Me.TextBox759 = New Telerik.Reporting.TextBox
        Me.TextBox760 = New Telerik.Reporting.TextBox
        Me.TextBox761 = New Telerik.Reporting.TextBox
        Me.TextBox762 = New Telerik.Reporting.TextBox
        Me.TextBox763 = New Telerik.Reporting.TextBox
        Me.TextBox764 = New Telerik.Reporting.TextBox
        Me.TextBox765 = New Telerik.Reporting.TextBox
        Me.TextBox766 = New Telerik.Reporting.TextBox
        Me.TextBox767 = New Telerik.Reporting.TextBox
        Me.TextBox768 = New Telerik.Reporting.TextBox
        Me.TextBox769 = New Telerik.Reporting.TextBox
        Me.TextBox770 = New Telerik.Reporting.TextBox
        Me.TextBox771 = New Telerik.Reporting.TextBox
        Me.TextBox772 = New Telerik.Reporting.TextBox
        Me.TextBox773 = New Telerik.Reporting.TextBox
        Me.TextBox774 = New Telerik.Reporting.TextBox
        Me.TextBox775 = New Telerik.Reporting.TextBox
        Me.TextBox776 = New Telerik.Reporting.TextBox
        Me.TextBox777 = New Telerik.Reporting.TextBox
        Me.TextBox778 = New Telerik.Reporting.TextBox
        Me.TextBox779 = New Telerik.Reporting.TextBox
        Me.TextBox780 = New Telerik.Reporting.TextBox
        Me.TextBox781 = New Telerik.Reporting.TextBox
        Me.TextBox782 = New Telerik.Reporting.TextBox
        Me.TextBox783 = New Telerik.Reporting.TextBox
        Me.TextBox784 = New Telerik.Reporting.TextBox
        Me.TextBox785 = New Telerik.Reporting.TextBox
        Me.TextBox786 = New Telerik.Reporting.TextBox
        Me.TextBox787 = New Telerik.Reporting.TextBox
        Me.TextBox788 = New Telerik.Reporting.TextBox
        Me.TextBox789 = New Telerik.Reporting.TextBox
        Me.TextBox790 = New Telerik.Reporting.TextBox
        Me.TextBox791 = New Telerik.Reporting.TextBox
        Me.TextBox792 = New Telerik.Reporting.TextBox
        Me.TextBox793 = New Telerik.Reporting.TextBox
        Me.TextBox794 = New Telerik.Reporting.TextBox
        Me.TextBox795 = New Telerik.Reporting.TextBox
        Me.TextBox796 = New Telerik.Reporting.TextBox
        Me.TextBox797 = New Telerik.Reporting.TextBox
        Me.TextBox798 = New Telerik.Reporting.TextBox
        Me.TextBox799 = New Telerik.Reporting.TextBox
        Me.TextBox800 = New Telerik.Reporting.TextBox
        Me.TextBox801 = New Telerik.Reporting.TextBox
        Me.TextBox802 = New Telerik.Reporting.TextBox
        Me.TextBox803 = New Telerik.Reporting.TextBox
        Me.TextBox804 = New Telerik.Reporting.TextBox
        Me.TextBox805 = New Telerik.Reporting.TextBox
        Me.TextBox806 = New Telerik.Reporting.TextBox
        Me.TextBox807 = New Telerik.Reporting.TextBox
        Me.TextBox808 = New Telerik.Reporting.TextBox
        Me.TextBox809 = New Telerik.Reporting.TextBox
        Me.TextBox810 = New Telerik.Reporting.TextBox
        Me.TextBox811 = New Telerik.Reporting.TextBox
        Me.TextBox812 = New Telerik.Reporting.TextBox
        Me.TextBox813 = New Telerik.Reporting.TextBox
        Me.TextBox814 = New Telerik.Reporting.TextBox
        Me.TextBox815 = New Telerik.Reporting.TextBox
        Me.TextBox816 = New Telerik.Reporting.TextBox
        Me.TextBox817 = New Telerik.Reporting.TextBox
        Me.TextBox818 = New Telerik.Reporting.TextBox
        Me.TextBox819 = New Telerik.Reporting.TextBox
        Me.TextBox820 = New Telerik.Reporting.TextBox
        Me.TextBox606 = New Telerik.Reporting.TextBox
        Me.TextBox607 = New Telerik.Reporting.TextBox
        Me.TextBox608 = New Telerik.Reporting.TextBox
        Me.TextBox609 = New Telerik.Reporting.TextBox
        Me.TextBox610 = New Telerik.Reporting.TextBox
        Me.TextBox611 = New Telerik.Reporting.TextBox
        Me.TextBox612 = New Telerik.Reporting.TextBox
        Me.TextBox613 = New Telerik.Reporting.TextBox
        Me.TextBox615 = New Telerik.Reporting.TextBox
        Me.TextBox616 = New Telerik.Reporting.TextBox
        Me.TextBox617 = New Telerik.Reporting.TextBox
        Me.TextBox618 = New Telerik.Reporting.TextBox
        Me.TextBox619 = New Telerik.Reporting.TextBox
        Me.TextBox620 = New Telerik.Reporting.TextBox
        Me.TextBox614 = New Telerik.Reporting.TextBox
        Me.TextBox622 = New Telerik.Reporting.TextBox
        Me.TextBox623 = New Telerik.Reporting.TextBox
        Me.TextBox624 = New Telerik.Reporting.TextBox
        Me.TextBox625 = New Telerik.Reporting.TextBox
        Me.TextBox626 = New Telerik.Reporting.TextBox
        Me.TextBox627 = New Telerik.Reporting.TextBox
        Me.TextBox629 = New Telerik.Reporting.TextBox
        Me.TextBox630 = New Telerik.Reporting.TextBox
        Me.TextBox631 = New Telerik.Reporting.TextBox
        Me.TextBox632 = New Telerik.Reporting.TextBox
        Me.TextBox633 = New Telerik.Reporting.TextBox
        Me.TextBox634 = New Telerik.Reporting.TextBox
        Me.TextBox628 = New Telerik.Reporting.TextBox
        Me.TextBox636 = New Telerik.Reporting.TextBox
        Me.TextBox637 = New Telerik.Reporting.TextBox
        Me.TextBox638 = New Telerik.Reporting.TextBox
        Me.TextBox639 = New Telerik.Reporting.TextBox
        Me.TextBox640 = New Telerik.Reporting.TextBox
        Me.TextBox641 = New Telerik.Reporting.TextBox
        Me.TextBox643 = New Telerik.Reporting.TextBox
        Me.TextBox644 = New Telerik.Reporting.TextBox
        Me.TextBox645 = New Telerik.Reporting.TextBox
        Me.TextBox646 = New Telerik.Reporting.TextBox
        Me.TextBox647 = New Telerik.Reporting.TextBox
        Me.TextBox648 = New Telerik.Reporting.TextBox
        Me.TextBox642 = New Telerik.Reporting.TextBox
        Me.TextBox650 = New Telerik.Reporting.TextBox
        Me.TextBox651 = New Telerik.Reporting.TextBox
        Me.TextBox652 = New Telerik.Reporting.TextBox
        Me.TextBox653 = New Telerik.Reporting.TextBox
        Me.TextBox654 = New Telerik.Reporting.TextBox
        Me.TextBox655 = New Telerik.Reporting.TextBox
        Me.TextBox657 = New Telerik.Reporting.TextBox
        Me.TextBox658 = New Telerik.Reporting.TextBox
        Me.TextBox659 = New Telerik.Reporting.TextBox
        Me.TextBox660 = New Telerik.Reporting.TextBox
        Me.TextBox661 = New Telerik.Reporting.TextBox
        Me.TextBox662 = New Telerik.Reporting.TextBox
        Me.TextBox656 = New Telerik.Reporting.TextBox
        Me.TextBox664 = New Telerik.Reporting.TextBox
        Me.TextBox665 = New Telerik.Reporting.TextBox
        Me.TextBox666 = New Telerik.Reporting.TextBox
        Me.TextBox667 = New Telerik.Reporting.TextBox
        Me.TextBox668 = New Telerik.Reporting.TextBox
        Me.TextBox669 = New Telerik.Reporting.TextBox
        Me.TextBox671 = New Telerik.Reporting.TextBox
        Me.TextBox672 = New Telerik.Reporting.TextBox
        Me.TextBox673 = New Telerik.Reporting.TextBox
        Me.TextBox674 = New Telerik.Reporting.TextBox
        Me.TextBox675 = New Telerik.Reporting.TextBox
        Me.TextBox676 = New Telerik.Reporting.TextBox
        Me.TextBox670 = New Telerik.Reporting.TextBox
        Me.TextBox678 = New Telerik.Reporting.TextBox
        Me.TextBox679 = New Telerik.Reporting.TextBox
        Me.TextBox680 = New Telerik.Reporting.TextBox
        Me.TextBox681 = New Telerik.Reporting.TextBox
        Me.TextBox682 = New Telerik.Reporting.TextBox
        Me.TextBox683 = New Telerik.Reporting.TextBox
        Me.TextBox685 = New Telerik.Reporting.TextBox
        Me.TextBox686 = New Telerik.Reporting.TextBox
        Me.TextBox687 = New Telerik.Reporting.TextBox
        Me.TextBox688 = New Telerik.Reporting.TextBox
        Me.TextBox689 = New Telerik.Reporting.TextBox
        Me.TextBox690 = New Telerik.Reporting.TextBox
        Me.TextBox684 = New Telerik.Reporting.TextBox
        Me.TextBox692 = New Telerik.Reporting.TextBox
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection
        Me.Table6 = New Telerik.Reporting.Table
        Me.TextBox649 = New Telerik.Reporting.TextBox
        Me.TextBox663 = New Telerik.Reporting.TextBox
        Me.TextBox677 = New Telerik.Reporting.TextBox
        Me.TextBox691 = New Telerik.Reporting.TextBox
        Me.TextBox693 = New Telerik.Reporting.TextBox
        Me.TextBox694 = New Telerik.Reporting.TextBox
        Me.TextBox695 = New Telerik.Reporting.TextBox
        Me.TextBox696 = New Telerik.Reporting.TextBox
        Me.TextBox697 = New Telerik.Reporting.TextBox
        Me.TextBox698 = New Telerik.Reporting.TextBox
        Me.TextBox699 = New Telerik.Reporting.TextBox
        Me.TextBox700 = New Telerik.Reporting.TextBox
        Me.TextBox701 = New Telerik.Reporting.TextBox
        Me.TextBox702 = New Telerik.Reporting.TextBox
        Me.TextBox703 = New Telerik.Reporting.TextBox
        Me.TextBox704 = New Telerik.Reporting.TextBox
        Me.TextBox705 = New Telerik.Reporting.TextBox
        Me.TextBox706 = New Telerik.Reporting.TextBox
        Me.TextBox707 = New Telerik.Reporting.TextBox
        Me.TextBox708 = New Telerik.Reporting.TextBox
        Me.TextBox709 = New Telerik.Reporting.TextBox
        Me.TextBox710 = New Telerik.Reporting.TextBox
        Me.TextBox711 = New Telerik.Reporting.TextBox
        Me.TextBox712 = New Telerik.Reporting.TextBox
        Me.TextBox713 = New Telerik.Reporting.TextBox
        Me.TextBox714 = New Telerik.Reporting.TextBox
        Me.TextBox715 = New Telerik.Reporting.TextBox
        Me.TextBox716 = New Telerik.Reporting.TextBox
        Me.TextBox717 = New Telerik.Reporting.TextBox
        Me.TextBox718 = New Telerik.Reporting.TextBox
        Me.TextBox719 = New Telerik.Reporting.TextBox
        Me.TextBox720 = New Telerik.Reporting.TextBox
        Me.TextBox721 = New Telerik.Reporting.TextBox
        Me.TextBox722 = New Telerik.Reporting.TextBox
        Me.TextBox723 = New Telerik.Reporting.TextBox
        Me.TextBox724 = New Telerik.Reporting.TextBox
        Me.TextBox725 = New Telerik.Reporting.TextBox
        Me.TextBox726 = New Telerik.Reporting.TextBox
        Me.TextBox727 = New Telerik.Reporting.TextBox
        Me.TextBox728 = New Telerik.Reporting.TextBox
        Me.TextBox729 = New Telerik.Reporting.TextBox
        Me.TextBox730 = New Telerik.Reporting.TextBox
        Me.TextBox731 = New Telerik.Reporting.TextBox
        Me.TextBox732 = New Telerik.Reporting.TextBox
        Me.TextBox733 = New Telerik.Reporting.TextBox
        Me.TextBox734 = New Telerik.Reporting.TextBox
        Me.TextBox735 = New Telerik.Reporting.TextBox
        Me.TextBox736 = New Telerik.Reporting.TextBox
        Me.TextBox737 = New Telerik.Reporting.TextBox
        Me.TextBox738 = New Telerik.Reporting.TextBox
        Me.TextBox739 = New Telerik.Reporting.TextBox
        Me.TextBox635 = New Telerik.Reporting.TextBox
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection
        Me.TextBox621 = New Telerik.Reporting.TextBox
        Me.Table5 = New Telerik.Reporting.Table
        Me.TextBox555 = New Telerik.Reporting.TextBox
        Me.TextBox556 = New Telerik.Reporting.TextBox
        Me.TextBox557 = New Telerik.Reporting.TextBox
        Me.TextBox558 = New Telerik.Reporting.TextBox
        Me.TextBox559 = New Telerik.Reporting.TextBox
        Me.TextBox560 = New Telerik.Reporting.TextBox
        Me.TextBox561 = New Telerik.Reporting.TextBox
        Me.TextBox562 = New Telerik.Reporting.TextBox
        Me.TextBox563 = New Telerik.Reporting.TextBox
        Me.TextBox564 = New Telerik.Reporting.TextBox
        Me.TextBox565 = New Telerik.Reporting.TextBox
        Me.TextBox566 = New Telerik.Reporting.TextBox
        Me.TextBox567 = New Telerik.Reporting.TextBox
        Me.TextBox568 = New Telerik.Reporting.TextBox
        Me.TextBox569 = New Telerik.Reporting.TextBox
        Me.TextBox570 = New Telerik.Reporting.TextBox
        Me.TextBox571 = New Telerik.Reporting.TextBox
        Me.TextBox572 = New Telerik.Reporting.TextBox
        Me.TextBox573 = New Telerik.Reporting.TextBox
        Me.TextBox574 = New Telerik.Reporting.TextBox
        Me.TextBox575 = New Telerik.Reporting.TextBox
        Me.TextBox576 = New Telerik.Reporting.TextBox
        Me.TextBox577 = New Telerik.Reporting.TextBox
        Me.TextBox578 = New Telerik.Reporting.TextBox
        Me.TextBox579 = New Telerik.Reporting.TextBox
        Me.TextBox580 = New Telerik.Reporting.TextBox
        Me.TextBox581 = New Telerik.Reporting.TextBox
        Me.TextBox582 = New Telerik.Reporting.TextBox
        Me.TextBox583 = New Telerik.Reporting.TextBox
        Me.TextBox584 = New Telerik.Reporting.TextBox
        Me.TextBox585 = New Telerik.Reporting.TextBox
        Me.TextBox586 = New Telerik.Reporting.TextBox
        Me.TextBox587 = New Telerik.Reporting.TextBox
        Me.TextBox588 = New Telerik.Reporting.TextBox
        Me.TextBox589 = New Telerik.Reporting.TextBox
        Me.TextBox590 = New Telerik.Reporting.TextBox
        Me.TextBox591 = New Telerik.Reporting.TextBox
        Me.TextBox592 = New Telerik.Reporting.TextBox
        Me.TextBox593 = New Telerik.Reporting.TextBox
        Me.TextBox594 = New Telerik.Reporting.TextBox
        Me.TextBox595 = New Telerik.Reporting.TextBox
        Me.TextBox596 = New Telerik.Reporting.TextBox
        Me.TextBox597 = New Telerik.Reporting.TextBox
        Me.TextBox598 = New Telerik.Reporting.TextBox
        Me.TextBox599 = New Telerik.Reporting.TextBox
        Me.TextBox600 = New Telerik.Reporting.TextBox
        Me.TextBox601 = New Telerik.Reporting.TextBox
        Me.TextBox602 = New Telerik.Reporting.TextBox
        Me.TextBox603 = New Telerik.Reporting.TextBox
        Me.TextBox604 = New Telerik.Reporting.TextBox
        Me.TextBox605 = New Telerik.Reporting.TextBox
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox740
        '
        Me.TextBox740.Name = "TextBox740"
        Me.TextBox740.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.49783456325531), Telerik.Reporting.Drawing.Unit.Cm(1.3000004291534424))
        Me.TextBox740.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox740.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox740.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox740.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox740.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox740.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox740.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox740.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0)
        Me.TextBox740.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0)
        Me.TextBox740.Style.Color = System.Drawing.Color.Navy
        Me.TextBox740.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox740.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox740.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox740.Value = "N.º Matric."
        '
        'TextBox741
        '
        Me.TextBox741.Name = "TextBox741"
        Me.TextBox741.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.519998073577881), Telerik.Reporting.Drawing.Unit.Cm(1.3000004291534424))
        Me.TextBox741.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox741.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox741.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox741.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox741.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox741.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox741.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox741.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0)
        Me.TextBox741.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0)
        Me.TextBox741.Style.Color = System.Drawing.Color.Navy
        Me.TextBox741.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox741.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox741.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox741.Value = "Nome"
        '
        'TextBox742
        '
        Me.TextBox742.Name = "TextBox742"
        Me.TextBox742.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011))
        Me.TextBox742.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox742.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox742.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox742.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox742.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox742.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox742.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox742.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0)
        Me.TextBox742.Style.Color = System.Drawing.Color.Navy
        Me.TextBox742.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox742.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox742.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox742.Value = "C"
        '
        'TextBox743
        '
        Me.TextBox743.Name = "TextBox743"
        Me.TextBox743.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011))
        Me.TextBox743.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox743.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox743.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox743.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox743.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox743.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox743.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0)
        Me.TextBox743.Style.Color = System.Drawing.Color.Navy
        Me.TextBox743.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox743.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox743.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox743.Value = "P"
        '
        'TextBox744
        '
        Me.TextBox744.Name = "TextBox744"
        Me.TextBox744.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961))
        Me.TextBox744.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox744.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox744.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox744.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox744.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox744.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox744.Style.Color = System.Drawing.Color.Navy
        Me.TextBox744.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox744.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox744.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox744.Value = "1ºT"
        '
        'TextBox745
        '
        Me.TextBox745.Name = "TextBox745"
        Me.TextBox745.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011))
        Me.TextBox745.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox745.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox745.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox745.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox745.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox745.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox745.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox745.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0)
        Me.TextBox745.Style.Color = System.Drawing.Color.Navy
        Me.TextBox745.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox745.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox745.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox745.Value = "C"
        '
        'TextBox746
        '
        Me.TextBox746.Name = "TextBox746"
        Me.TextBox746.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4199994206428528), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011))
        Me.TextBox746.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox746.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox746.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox746.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox746.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox746.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox746.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0)
        Me.TextBox746.Style.Color = System.Drawing.Color.Navy
        Me.TextBox746.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox746.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox746.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox746.Value = "P"
        '
        'TextBox747
        '
        Me.TextBox747.Name = "TextBox747"
        Me.TextBox747.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8399997353553772), Telerik.Reporting.Drawing.Unit.Cm(0.3002002537250519))
        Me.TextBox747.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox747.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox747.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox747.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox747.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox747.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox747.Style.Color = System.Drawing.Color.Navy
        Me.TextBox747.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox747.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox747.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox747.Value = "2ºT"
        '
        'TextBox748
        '
        Me.TextBox748.Name = "TextBox748"
        Me.TextBox748.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011))
        Me.TextBox748.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox748.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox748.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox748.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox748.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox748.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox748.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox748.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0)
        Me.TextBox748.Style.Color = System.Drawing.Color.Navy
        Me.TextBox748.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox748.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox748.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox748.Value = "C"
        '
        'TextBox749
        '
        Me.TextBox749.Name = "TextBox749"
        Me.TextBox749.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011))
        Me.TextBox749.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox749.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox749.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox749.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox749.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox749.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox749.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0)
        Me.TextBox749.Style.Color = System.Drawing.Color.Navy
        Me.TextBox749.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox749.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox749.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox749.Value = "P"
        '
        'TextBox750
        '
        Me.TextBox750.Name = "TextBox750"
        Me.TextBox750.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961))
        Me.TextBox750.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox750.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox750.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox750.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox750.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox750.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox750.Style.Color = System.Drawing.Color.Navy
        Me.TextBox750.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox750.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox750.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox750.Value = "3ºT"
        '
        'TextBox751
        '
        Me.TextBox751.Name = "TextBox751"
        Me.TextBox751.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011))
        Me.TextBox751.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox751.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox751.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox751.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox751.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox751.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox751.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox751.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0)
        Me.TextBox751.Style.Color = System.Drawing.Color.Navy
        Me.TextBox751.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox751.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox751.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox751.Value = "C"
        '
        'TextBox752
        '
        Me.TextBox752.Name = "TextBox752"
        Me.TextBox752.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4199994206428528), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011))
        Me.TextBox752.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox752.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox752.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox752.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox752.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox752.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox752.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0)
        Me.TextBox752.Style.Color = System.Drawing.Color.Navy
        Me.TextBox752.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox752.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox752.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox752.Value = "P"
        '
        'TextBox753
        '
        Me.TextBox753.Name = "TextBox753"
        Me.TextBox753.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8399997353553772), Telerik.Reporting.Drawing.Unit.Cm(0.3002002537250519))
        Me.TextBox753.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox753.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox753.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox753.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox753.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox753.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox753.Style.Color = System.Drawing.Color.Navy
        Me.TextBox753.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox753.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox753.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox753.Value = "4ºT"
        '
        'TextBox754
        '
        Me.TextBox754.Name = "TextBox754"
        Me.TextBox754.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.359999895095825), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox754.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox754.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox754.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox754.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox754.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox754.Style.Color = System.Drawing.Color.Navy
        Me.TextBox754.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox754.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox754.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox754.Value = "=Fields.Disciplina7"
        '
        'TextBox755
        '
        Me.TextBox755.Name = "TextBox755"
        Me.TextBox755.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011))
        Me.TextBox755.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox755.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox755.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox755.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox755.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox755.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox755.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox755.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0)
        Me.TextBox755.Style.Color = System.Drawing.Color.Navy
        Me.TextBox755.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox755.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox755.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox755.Value = "C"
        '
        'TextBox756
        '
        Me.TextBox756.Name = "TextBox756"
        Me.TextBox756.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011))
        Me.TextBox756.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox756.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox756.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox756.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox756.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox756.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox756.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0)
        Me.TextBox756.Style.Color = System.Drawing.Color.Navy
        Me.TextBox756.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox756.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox756.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox756.Value = "P"
        '
        'TextBox757
        '
        Me.TextBox757.Name = "TextBox757"
        Me.TextBox757.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961))
        Me.TextBox757.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox757.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox757.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox757.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox757.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox757.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox757.Style.Color = System.Drawing.Color.Navy
        Me.TextBox757.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox757.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox757.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox757.Value = "1ºT"
        '
        'TextBox758
        '
        Me.TextBox758.Name = "TextBox758"
        Me.TextBox758.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011))
        Me.TextBox758.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox758.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox758.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox758.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox758.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox758.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox758.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox758.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0)
        Me.TextBox758.Style.Color = System.Drawing.Color.Navy
        Me.TextBox758.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox758.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox758.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox758.Value = "C"
        '
        'TextBox759
        '
        Me.TextBox759.Name = "TextBox759"
        Me.TextBox759.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011))
        Me.TextBox759.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox759.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox759.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox759.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox759.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox759.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox759.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0)
        Me.TextBox759.Style.Color = System.Drawing.Color.Navy
        Me.TextBox759.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox759.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox759.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox759.Value = "P"
        '
        'TextBox760
        '
        Me.TextBox760.Name = "TextBox760"
        Me.TextBox760.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8400005102157593), Telerik.Reporting.Drawing.Unit.Cm(0.3002002537250519))
        Me.TextBox760.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox760.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox760.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox760.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox760.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox760.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox760.Style.Color = System.Drawing.Color.Navy
        Me.TextBox760.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox760.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox760.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox760.Value = "2ºT"
        '
        'TextBox761
        '
        Me.TextBox761.Name = "TextBox761"
        Me.TextBox761.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011))
        Me.TextBox761.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox761.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox761.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox761.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox761.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox761.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox761.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox761.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0)
        Me.TextBox761.Style.Color = System.Drawing.Color.Navy
        Me.TextBox761.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox761.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox761.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox761.Value = "C"
        '
        'TextBox762
        '
        Me.TextBox762.Name = "TextBox762"
        Me.TextBox762.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011))
        Me.TextBox762.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox762.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox762.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox762.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox762.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox762.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox762.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0)
        Me.TextBox762.Style.Color = System.Drawing.Color.Navy
        Me.TextBox762.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.TextBox762.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox762.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox762.Value = "P"
        '
        'TextBox763
        '
        Me.TextBox763.Name = "TextBox763"
        Me.TextBox763.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961))
        Me.TextBox763.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox763.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox763.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox763.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
        Call Me.InitializeComponentPart7()
        Call Me.InitializeComponentPart8()
        Call Me.InitializeComponentPart9()
        Call Me.InitializeComponentPart10()
        Call Me.InitializeComponentPart11()
        Call Me.InitializeComponentPart12()
        Call Me.InitializeComponentPart13()
    End Sub
End Class
End Namespace
