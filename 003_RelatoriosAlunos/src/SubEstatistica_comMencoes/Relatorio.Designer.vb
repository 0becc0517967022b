Namespace Relatorios.Alunos.SubEstatistica_comMencoes
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.TextBox717 = New Telerik.Reporting.TextBox()
        Me.cab1 = New Telerik.Reporting.TextBox()
        Me.cab2 = New Telerik.Reporting.TextBox()
        Me.cab3 = New Telerik.Reporting.TextBox()
        Me.cab4 = New Telerik.Reporting.TextBox()
        Me.cab5 = New Telerik.Reporting.TextBox()
        Me.cab6 = New Telerik.Reporting.TextBox()
        Me.cab7 = New Telerik.Reporting.TextBox()
        Me.cab8 = New Telerik.Reporting.TextBox()
        Me.cab9 = New Telerik.Reporting.TextBox()
        Me.cab10 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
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
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Table9 = New Telerik.Reporting.Table()
        Me.TextBox700 = New Telerik.Reporting.TextBox()
        Me.TextBox701 = New Telerik.Reporting.TextBox()
        Me.TextBox702 = New Telerik.Reporting.TextBox()
        Me.TextBox703 = New Telerik.Reporting.TextBox()
        Me.TextBox704 = New Telerik.Reporting.TextBox()
        Me.TextBox705 = New Telerik.Reporting.TextBox()
        Me.TextBox706 = New Telerik.Reporting.TextBox()
        Me.TextBox707 = New Telerik.Reporting.TextBox()
        Me.TextBox708 = New Telerik.Reporting.TextBox()
        Me.TextBox709 = New Telerik.Reporting.TextBox()
        Me.TextBox710 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.Table5 = New Telerik.Reporting.Table()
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
        Me.TextBox356 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox717
        '
        Me.TextBox717.Name = "TextBox717"
        Me.TextBox717.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3501782417297363R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox717.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox717.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox717.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox717.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox717.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox717.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox717.Style.Color = System.Drawing.Color.Navy
        Me.TextBox717.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox717.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox717.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox717.Value = "Niveis"
        '
        'cab1
        '
        Me.cab1.Multiline = False
        Me.cab1.Name = "cab1"
        Me.cab1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cab1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.cab1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.cab1.Style.BorderColor.Default = System.Drawing.Color.White
        Me.cab1.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.cab1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.cab1.Style.Color = System.Drawing.Color.Navy
        Me.cab1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.cab1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.cab1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.cab1.Value = ""
        '
        'cab2
        '
        Me.cab2.Multiline = False
        Me.cab2.Name = "cab2"
        Me.cab2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cab2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.cab2.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.cab2.Style.BorderColor.Default = System.Drawing.Color.White
        Me.cab2.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.cab2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.cab2.Style.Color = System.Drawing.Color.Navy
        Me.cab2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.cab2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.cab2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.cab2.Value = ""
        '
        'cab3
        '
        Me.cab3.Multiline = False
        Me.cab3.Name = "cab3"
        Me.cab3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5599999427795410R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cab3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.cab3.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.cab3.Style.BorderColor.Default = System.Drawing.Color.White
        Me.cab3.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.cab3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.cab3.Style.Color = System.Drawing.Color.Navy
        Me.cab3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.cab3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.cab3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.cab3.Value = ""
        '
        'cab4
        '
        Me.cab4.Multiline = False
        Me.cab4.Name = "cab4"
        Me.cab4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cab4.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.cab4.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.cab4.Style.BorderColor.Default = System.Drawing.Color.White
        Me.cab4.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.cab4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.cab4.Style.Color = System.Drawing.Color.Navy
        Me.cab4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.cab4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.cab4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.cab4.Value = ""
        '
        'cab5
        '
        Me.cab5.Multiline = False
        Me.cab5.Name = "cab5"
        Me.cab5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600001811981201R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cab5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.cab5.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.cab5.Style.BorderColor.Default = System.Drawing.Color.White
        Me.cab5.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.cab5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.cab5.Style.Color = System.Drawing.Color.Navy
        Me.cab5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.cab5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.cab5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.cab5.Value = ""
        '
        'cab6
        '
        Me.cab6.Multiline = False
        Me.cab6.Name = "cab6"
        Me.cab6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cab6.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.cab6.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.cab6.Style.BorderColor.Default = System.Drawing.Color.White
        Me.cab6.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.cab6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.cab6.Style.Color = System.Drawing.Color.Navy
        Me.cab6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.cab6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.cab6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.cab6.Value = ""
        '
        'cab7
        '
        Me.cab7.Multiline = False
        Me.cab7.Name = "cab7"
        Me.cab7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5599999427795410R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cab7.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.cab7.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.cab7.Style.BorderColor.Default = System.Drawing.Color.White
        Me.cab7.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.cab7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.cab7.Style.Color = System.Drawing.Color.Navy
        Me.cab7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.cab7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.cab7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.cab7.Value = ""
        '
        'cab8
        '
        Me.cab8.Multiline = False
        Me.cab8.Name = "cab8"
        Me.cab8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cab8.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.cab8.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.cab8.Style.BorderColor.Default = System.Drawing.Color.White
        Me.cab8.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.cab8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.cab8.Style.Color = System.Drawing.Color.Navy
        Me.cab8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.cab8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.cab8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.cab8.Value = ""
        '
        'cab9
        '
        Me.cab9.Multiline = False
        Me.cab9.Name = "cab9"
        Me.cab9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600001811981201R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cab9.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.cab9.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.cab9.Style.BorderColor.Default = System.Drawing.Color.White
        Me.cab9.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.cab9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.cab9.Style.Color = System.Drawing.Color.Navy
        Me.cab9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.cab9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.cab9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.cab9.Value = ""
        '
        'cab10
        '
        Me.cab10.Multiline = False
        Me.cab10.Name = "cab10"
        Me.cab10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5599999427795410R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cab10.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.cab10.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.cab10.Style.BorderColor.Default = System.Drawing.Color.White
        Me.cab10.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.cab10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.cab10.Style.Color = System.Drawing.Color.Navy
        Me.cab10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.cab10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.cab10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.cab10.Value = ""
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3139581680297852R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox2.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.StyleName = ""
        Me.TextBox2.Value = "Menções"
        '
        'TextBox553
        '
        Me.TextBox553.Name = "TextBox553"
        Me.TextBox553.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3477087020874023R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox553.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox553.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox553.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox553.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox553.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox553.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox553.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox553.Style.Color = System.Drawing.Color.Navy
        Me.TextBox553.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox553.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox553.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox553.Value = "Total de Negativas"
        '
        'TextBox554
        '
        Me.TextBox554.Name = "TextBox554"
        Me.TextBox554.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox554.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox554.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox554.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox554.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox554.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox554.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox554.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox554.Style.Color = System.Drawing.Color.Black
        Me.TextBox554.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox554.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox554.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox554.Value = "= Fields.TN_Disc1"
        '
        'TextBox555
        '
        Me.TextBox555.Name = "TextBox555"
        Me.TextBox555.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox555.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox555.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox555.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox555.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox555.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox555.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox555.Style.Color = System.Drawing.Color.Black
        Me.TextBox555.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox555.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox555.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox555.Value = "= Fields.TN_Disc2"
        '
        'TextBox556
        '
        Me.TextBox556.Name = "TextBox556"
        Me.TextBox556.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5599999427795410R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox556.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox556.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox556.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox556.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox556.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox556.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox556.Style.Color = System.Drawing.Color.Black
        Me.TextBox556.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox556.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox556.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox556.Value = "= Fields.TN_Disc3"
        '
        'TextBox557
        '
        Me.TextBox557.Name = "TextBox557"
        Me.TextBox557.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5599999427795410R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox557.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox557.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox557.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox557.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox557.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox557.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox557.Style.Color = System.Drawing.Color.Black
        Me.TextBox557.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox557.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox557.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox557.Value = "= Fields.TN_Disc4"
        '
        'TextBox558
        '
        Me.TextBox558.Name = "TextBox558"
        Me.TextBox558.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox558.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox558.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox558.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox558.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox558.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox558.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox558.Style.Color = System.Drawing.Color.Black
        Me.TextBox558.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox558.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox558.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox558.Value = "= Fields.TN_Disc5"
        '
        'TextBox559
        '
        Me.TextBox559.Name = "TextBox559"
        Me.TextBox559.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox559.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox559.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox559.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox559.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox559.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox559.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox559.Style.Color = System.Drawing.Color.Black
        Me.TextBox559.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox559.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox559.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox559.Value = "= Fields.TN_Disc6"
        '
        'TextBox560
        '
        Me.TextBox560.Name = "TextBox560"
        Me.TextBox560.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox560.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox560.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox560.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox560.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox560.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox560.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox560.Style.Color = System.Drawing.Color.Black
        Me.TextBox560.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox560.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox560.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox560.Value = "= Fields.TN_Disc7"
        '
        'TextBox561
        '
        Me.TextBox561.Name = "TextBox561"
        Me.TextBox561.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox561.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox561.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox561.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox561.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox561.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox561.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox561.Style.Color = System.Drawing.Color.Black
        Me.TextBox561.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox561.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox561.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox561.Value = "= Fields.TN_Disc8"
        '
        'TextBox562
        '
        Me.TextBox562.Name = "TextBox562"
        Me.TextBox562.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5599999427795410R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox562.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox562.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox562.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox562.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox562.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox562.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox562.Style.Color = System.Drawing.Color.Black
        Me.TextBox562.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox562.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox562.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox562.Value = "= Fields.TN_Disc9"
        '
        'TextBox563
        '
        Me.TextBox563.Name = "TextBox563"
        Me.TextBox563.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox563.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox563.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox563.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox563.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox563.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox563.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox563.Style.Color = System.Drawing.Color.Black
        Me.TextBox563.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox563.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox563.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox563.Value = "= Fields.TN_Disc10"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(1.3779526948928833R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table9, Me.Table5, Me.TextBox356})
        Me.detail.Name = "detail"
        '
        'Table9
        '
        Me.Table9.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "=Fields.Niveis")})
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.3501815795898438R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5599997043609619R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5599997043609619R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5599997043609619R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5599997043609619R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5599997043609619R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5599997043609619R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5599997043609619R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5599997043609619R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5599999427795410R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5599999427795410R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.3139595985412598R)))
        Me.Table9.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table9.Body.SetCellContent(0, 0, Me.TextBox700)
        Me.Table9.Body.SetCellContent(0, 1, Me.TextBox701)
        Me.Table9.Body.SetCellContent(0, 2, Me.TextBox702)
        Me.Table9.Body.SetCellContent(0, 3, Me.TextBox703)
        Me.Table9.Body.SetCellContent(0, 4, Me.TextBox704)
        Me.Table9.Body.SetCellContent(0, 5, Me.TextBox705)
        Me.Table9.Body.SetCellContent(0, 6, Me.TextBox706)
        Me.Table9.Body.SetCellContent(0, 7, Me.TextBox707)
        Me.Table9.Body.SetCellContent(0, 8, Me.TextBox708)
        Me.Table9.Body.SetCellContent(0, 9, Me.TextBox709)
        Me.Table9.Body.SetCellContent(0, 10, Me.TextBox710)
        Me.Table9.Body.SetCellContent(0, 11, Me.TextBox8)
        tableGroup1.ReportItem = Me.TextBox717
        tableGroup2.ReportItem = Me.cab1
        tableGroup3.ReportItem = Me.cab2
        tableGroup4.Name = "Group1"
        tableGroup4.ReportItem = Me.cab3
        tableGroup5.Name = "Group2"
        tableGroup5.ReportItem = Me.cab4
        tableGroup6.Name = "Group3"
        tableGroup6.ReportItem = Me.cab5
        tableGroup7.Name = "Group4"
        tableGroup7.ReportItem = Me.cab6
        tableGroup8.Name = "Group5"
        tableGroup8.ReportItem = Me.cab7
        tableGroup9.Name = "Group6"
        tableGroup9.ReportItem = Me.cab8
        tableGroup10.Name = "Group7"
        tableGroup10.ReportItem = Me.cab9
        tableGroup11.Name = "Group8"
        tableGroup11.ReportItem = Me.cab10
        tableGroup12.Name = "group2"
        tableGroup12.ReportItem = Me.TextBox2
        Me.Table9.ColumnGroups.Add(tableGroup1)
        Me.Table9.ColumnGroups.Add(tableGroup2)
        Me.Table9.ColumnGroups.Add(tableGroup3)
        Me.Table9.ColumnGroups.Add(tableGroup4)
        Me.Table9.ColumnGroups.Add(tableGroup5)
        Me.Table9.ColumnGroups.Add(tableGroup6)
        Me.Table9.ColumnGroups.Add(tableGroup7)
        Me.Table9.ColumnGroups.Add(tableGroup8)
        Me.Table9.ColumnGroups.Add(tableGroup9)
        Me.Table9.ColumnGroups.Add(tableGroup10)
        Me.Table9.ColumnGroups.Add(tableGroup11)
        Me.Table9.ColumnGroups.Add(tableGroup12)
        Me.Table9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox700, Me.TextBox701, Me.TextBox702, Me.TextBox703, Me.TextBox704, Me.TextBox705, Me.TextBox706, Me.TextBox707, Me.TextBox708, Me.TextBox709, Me.TextBox710, Me.TextBox8, Me.TextBox717, Me.cab1, Me.cab2, Me.cab3, Me.cab4, Me.cab5, Me.cab6, Me.cab7, Me.cab8, Me.cab9, Me.cab10, Me.TextBox2})
        Me.Table9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.3599998950958252R), Telerik.Reporting.Drawing.Unit.Cm(0.18999999761581421R))
        Me.Table9.Name = "Table9"
        detailGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailGroup1.Name = "DetailGroup"
        Me.Table9.RowGroups.Add(detailGroup1)
        Me.Table9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(22.264139175415039R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'TextBox700
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.StopIfTrue = True
        formattingRule1.Style.Color = System.Drawing.Color.Navy
        formattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox700.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox700.Name = "TextBox700"
        Me.TextBox700.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3501782417297363R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox700.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox700.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox700.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox700.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox700.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox700.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox700.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox700.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox700.Value = "= Fields.Niveis"
        '
        'TextBox701
        '
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule2.StopIfTrue = True
        formattingRule2.Style.Color = System.Drawing.Color.Navy
        formattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        formattingRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox701.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.TextBox701.Name = "TextBox701"
        Me.TextBox701.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox701.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox701.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox701.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox701.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox701.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox701.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox701.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox701.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox701.Value = "= Fields.Disc1 "
        '
        'TextBox702
        '
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.StopIfTrue = True
        formattingRule3.Style.Color = System.Drawing.Color.Navy
        formattingRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        formattingRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox702.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        Me.TextBox702.Name = "TextBox702"
        Me.TextBox702.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox702.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox702.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox702.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox702.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox702.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox702.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox702.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox702.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox702.Value = "= Fields.Disc2"
        '
        'TextBox703
        '
        Me.TextBox703.Name = "TextBox703"
        Me.TextBox703.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5599999427795410R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox703.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox703.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox703.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox703.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox703.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox703.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox703.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox703.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox703.Value = "= Fields.Disc3"
        '
        'TextBox704
        '
        Me.TextBox704.Name = "TextBox704"
        Me.TextBox704.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox704.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox704.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox704.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox704.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox704.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox704.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox704.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox704.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox704.Value = "= Fields.Disc4"
        '
        'TextBox705
        '
        Me.TextBox705.Name = "TextBox705"
        Me.TextBox705.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600001811981201R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox705.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox705.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox705.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox705.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox705.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox705.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox705.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox705.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox705.Value = "= Fields.Disc5"
        '
        'TextBox706
        '
        Me.TextBox706.Name = "TextBox706"
        Me.TextBox706.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox706.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox706.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox706.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox706.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox706.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox706.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox706.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox706.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox706.Value = "= Fields.Disc6"
        '
        'TextBox707
        '
        Me.TextBox707.Name = "TextBox707"
        Me.TextBox707.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5599999427795410R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox707.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox707.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox707.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox707.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox707.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox707.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox707.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox707.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox707.Value = "= Fields.Disc7"
        '
        'TextBox708
        '
        Me.TextBox708.Name = "TextBox708"
        Me.TextBox708.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox708.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox708.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox708.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox708.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox708.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox708.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox708.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox708.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox708.Value = "= Fields.Disc8"
        '
        'TextBox709
        '
        Me.TextBox709.Name = "TextBox709"
        Me.TextBox709.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600001811981201R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox709.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox709.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox709.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox709.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox709.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox709.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox709.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox709.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox709.Value = "= Fields.Disc9"
        '
        'TextBox710
        '
        Me.TextBox710.Name = "TextBox710"
        Me.TextBox710.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5599999427795410R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox710.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox710.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox710.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox710.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox710.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox710.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox710.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox710.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox710.Value = "= Fields.Disc10"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3139581680297852R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.StyleName = ""
        Me.TextBox8.Value = "=Fields.Mencao"
        '
        'Table5
        '
        Me.Table5.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "= Fields.Percentagens")})
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.347709655761719R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5599998235702515R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5599998235702515R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5599998235702515R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5599998235702515R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5599998235702515R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5599998235702515R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5599998235702515R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5599998235702515R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5599998235702515R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5599998235702515R)))
        Me.Table5.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R)))
        Me.Table5.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R)))
        Me.Table5.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table5.Body.SetCellContent(0, 0, Me.TextBox502)
        Me.Table5.Body.SetCellContent(0, 1, Me.TextBox503)
        Me.Table5.Body.SetCellContent(0, 2, Me.TextBox504)
        Me.Table5.Body.SetCellContent(0, 3, Me.TextBox505)
        Me.Table5.Body.SetCellContent(0, 4, Me.TextBox506)
        Me.Table5.Body.SetCellContent(0, 5, Me.TextBox507)
        Me.Table5.Body.SetCellContent(0, 6, Me.TextBox508)
        Me.Table5.Body.SetCellContent(0, 7, Me.TextBox509)
        Me.Table5.Body.SetCellContent(0, 8, Me.TextBox510)
        Me.Table5.Body.SetCellContent(0, 9, Me.TextBox511)
        Me.Table5.Body.SetCellContent(0, 10, Me.TextBox512)
        Me.Table5.Body.SetCellContent(1, 0, Me.TextBox519)
        Me.Table5.Body.SetCellContent(1, 1, Me.TextBox520)
        Me.Table5.Body.SetCellContent(1, 2, Me.TextBox521)
        Me.Table5.Body.SetCellContent(1, 3, Me.TextBox522)
        Me.Table5.Body.SetCellContent(1, 4, Me.TextBox523)
        Me.Table5.Body.SetCellContent(1, 5, Me.TextBox524)
        Me.Table5.Body.SetCellContent(1, 6, Me.TextBox525)
        Me.Table5.Body.SetCellContent(1, 7, Me.TextBox526)
        Me.Table5.Body.SetCellContent(1, 8, Me.TextBox527)
        Me.Table5.Body.SetCellContent(1, 9, Me.TextBox528)
        Me.Table5.Body.SetCellContent(1, 10, Me.TextBox529)
        Me.Table5.Body.SetCellContent(2, 0, Me.TextBox536)
        Me.Table5.Body.SetCellContent(2, 1, Me.TextBox537)
        Me.Table5.Body.SetCellContent(2, 2, Me.TextBox538)
        Me.Table5.Body.SetCellContent(2, 3, Me.TextBox539)
        Me.Table5.Body.SetCellContent(2, 4, Me.TextBox540)
        Me.Table5.Body.SetCellContent(2, 5, Me.TextBox541)
        Me.Table5.Body.SetCellContent(2, 6, Me.TextBox542)
        Me.Table5.Body.SetCellContent(2, 7, Me.TextBox543)
        Me.Table5.Body.SetCellContent(2, 8, Me.TextBox544)
        Me.Table5.Body.SetCellContent(2, 9, Me.TextBox545)
        Me.Table5.Body.SetCellContent(2, 10, Me.TextBox546)
        tableGroup13.ReportItem = Me.TextBox553
        tableGroup14.ReportItem = Me.TextBox554
        tableGroup15.ReportItem = Me.TextBox555
        tableGroup16.Name = "Group1"
        tableGroup16.ReportItem = Me.TextBox556
        tableGroup17.Name = "Group2"
        tableGroup17.ReportItem = Me.TextBox557
        tableGroup18.Name = "Group3"
        tableGroup18.ReportItem = Me.TextBox558
        tableGroup19.Name = "Group4"
        tableGroup19.ReportItem = Me.TextBox559
        tableGroup20.Name = "Group5"
        tableGroup20.ReportItem = Me.TextBox560
        tableGroup21.Name = "Group6"
        tableGroup21.ReportItem = Me.TextBox561
        tableGroup22.Name = "Group7"
        tableGroup22.ReportItem = Me.TextBox562
        tableGroup23.Name = "Group8"
        tableGroup23.ReportItem = Me.TextBox563
        Me.Table5.ColumnGroups.Add(tableGroup13)
        Me.Table5.ColumnGroups.Add(tableGroup14)
        Me.Table5.ColumnGroups.Add(tableGroup15)
        Me.Table5.ColumnGroups.Add(tableGroup16)
        Me.Table5.ColumnGroups.Add(tableGroup17)
        Me.Table5.ColumnGroups.Add(tableGroup18)
        Me.Table5.ColumnGroups.Add(tableGroup19)
        Me.Table5.ColumnGroups.Add(tableGroup20)
        Me.Table5.ColumnGroups.Add(tableGroup21)
        Me.Table5.ColumnGroups.Add(tableGroup22)
        Me.Table5.ColumnGroups.Add(tableGroup23)
        Me.Table5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox502, Me.TextBox503, Me.TextBox504, Me.TextBox505, Me.TextBox506, Me.TextBox507, Me.TextBox508, Me.TextBox509, Me.TextBox510, Me.TextBox511, Me.TextBox512, Me.TextBox519, Me.TextBox520, Me.TextBox521, Me.TextBox522, Me.TextBox523, Me.TextBox524, Me.TextBox525, Me.TextBox526, Me.TextBox527, Me.TextBox528, Me.TextBox529, Me.TextBox536, Me.TextBox537, Me.TextBox538, Me.TextBox539, Me.TextBox540, Me.TextBox541, Me.TextBox542, Me.TextBox543, Me.TextBox544, Me.TextBox545, Me.TextBox546, Me.TextBox553, Me.TextBox554, Me.TextBox555, Me.TextBox556, Me.TextBox557, Me.TextBox558, Me.TextBox559, Me.TextBox560, Me.TextBox561, Me.TextBox562, Me.TextBox563})
        Me.Table5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.3624732494354248R), Telerik.Reporting.Drawing.Unit.Cm(1.190000057220459R))
        Me.Table5.Name = "Table5"
        tableGroup24.Name = "Group15"
        tableGroup25.Name = "Group16"
        tableGroup26.Name = "Group17"
        detailGroup2.ChildGroups.Add(tableGroup24)
        detailGroup2.ChildGroups.Add(tableGroup25)
        detailGroup2.ChildGroups.Add(tableGroup26)
        detailGroup2.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailGroup2.Name = "DetailGroup"
        Me.Table5.RowGroups.Add(detailGroup2)
        Me.Table5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.947708129882812R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        '
        'TextBox502
        '
        Me.TextBox502.Name = "TextBox502"
        Me.TextBox502.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3477087020874023R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox502.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox502.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox502.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox502.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox502.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox502.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox502.Style.Color = System.Drawing.Color.Navy
        Me.TextBox502.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox502.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox502.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox502.Value = "Total de Positivas"
        '
        'TextBox503
        '
        Me.TextBox503.Name = "TextBox503"
        Me.TextBox503.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox503.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox503.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox503.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox503.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox503.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox503.Style.Color = System.Drawing.Color.Black
        Me.TextBox503.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox503.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox503.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox503.Value = "= Fields.TP_Disc1"
        '
        'TextBox504
        '
        Me.TextBox504.Name = "TextBox504"
        Me.TextBox504.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox504.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox504.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox504.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox504.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox504.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox504.Style.Color = System.Drawing.Color.Black
        Me.TextBox504.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox504.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox504.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox504.Value = "= Fields.TP_Disc2"
        '
        'TextBox505
        '
        Me.TextBox505.Name = "TextBox505"
        Me.TextBox505.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5599999427795410R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox505.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox505.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox505.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox505.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox505.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox505.Style.Color = System.Drawing.Color.Black
        Me.TextBox505.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox505.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox505.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox505.Value = "= Fields.TP_Disc3"
        '
        'TextBox506
        '
        Me.TextBox506.Name = "TextBox506"
        Me.TextBox506.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5599999427795410R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox506.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox506.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox506.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox506.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox506.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox506.Style.Color = System.Drawing.Color.Black
        Me.TextBox506.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox506.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox506.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox506.Value = "= Fields.TP_Disc4"
        '
        'TextBox507
        '
        Me.TextBox507.Name = "TextBox507"
        Me.TextBox507.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox507.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox507.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox507.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox507.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox507.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox507.Style.Color = System.Drawing.Color.Black
        Me.TextBox507.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox507.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox507.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox507.Value = "= Fields.TP_Disc5"
        '
        'TextBox508
        '
        Me.TextBox508.Name = "TextBox508"
        Me.TextBox508.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox508.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox508.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox508.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox508.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox508.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox508.Style.Color = System.Drawing.Color.Black
        Me.TextBox508.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox508.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox508.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox508.Value = "= Fields.TP_Disc6"
        '
        'TextBox509
        '
        Me.TextBox509.Name = "TextBox509"
        Me.TextBox509.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox509.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox509.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox509.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox509.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox509.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox509.Style.Color = System.Drawing.Color.Black
        Me.TextBox509.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox509.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox509.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox509.Value = "= Fields.TP_Disc7"
        '
        'TextBox510
        '
        Me.TextBox510.Name = "TextBox510"
        Me.TextBox510.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox510.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox510.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox510.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox510.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox510.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox510.Style.Color = System.Drawing.Color.Black
        Me.TextBox510.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox510.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox510.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox510.Value = "= Fields.TP_Disc8"
        '
        'TextBox511
        '
        Me.TextBox511.Name = "TextBox511"
        Me.TextBox511.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5599999427795410R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox511.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox511.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox511.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox511.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox511.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox511.Style.Color = System.Drawing.Color.Black
        Me.TextBox511.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox511.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox511.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox511.Value = "= Fields.TP_Disc9"
        '
        'TextBox512
        '
        Me.TextBox512.Name = "TextBox512"
        Me.TextBox512.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox512.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox512.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox512.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox512.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox512.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox512.Style.Color = System.Drawing.Color.Black
        Me.TextBox512.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox512.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox512.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox512.Value = "= Fields.TP_Disc10"
        '
        'TextBox519
        '
        Me.TextBox519.Name = "TextBox519"
        Me.TextBox519.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3477087020874023R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox519.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox519.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox519.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox519.Style.Color = System.Drawing.Color.Navy
        Me.TextBox519.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox519.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox519.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox519.Value = "Percentagem de Negativas"
        '
        'TextBox520
        '
        Me.TextBox520.Name = "TextBox520"
        Me.TextBox520.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox520.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox520.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox520.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox520.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox520.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox520.Style.Color = System.Drawing.Color.Navy
        Me.TextBox520.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox520.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox520.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox520.Value = "= Fields.PN_Disc1"
        '
        'TextBox521
        '
        Me.TextBox521.Name = "TextBox521"
        Me.TextBox521.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox521.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox521.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox521.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox521.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox521.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox521.Style.Color = System.Drawing.Color.Navy
        Me.TextBox521.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox521.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox521.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox521.Value = "= Fields.PN_Disc2"
        '
        'TextBox522
        '
        Me.TextBox522.Name = "TextBox522"
        Me.TextBox522.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5599999427795410R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox522.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox522.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox522.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox522.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox522.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox522.Style.Color = System.Drawing.Color.Navy
        Me.TextBox522.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox522.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox522.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox522.Value = "= Fields.PN_Disc3"
        '
        'TextBox523
        '
        Me.TextBox523.Name = "TextBox523"
        Me.TextBox523.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5599999427795410R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox523.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox523.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox523.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox523.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox523.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox523.Style.Color = System.Drawing.Color.Navy
        Me.TextBox523.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox523.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox523.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox523.Value = "= Fields.PN_Disc4"
        '
        'TextBox524
        '
        Me.TextBox524.Name = "TextBox524"
        Me.TextBox524.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox524.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox524.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox524.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox524.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox524.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox524.Style.Color = System.Drawing.Color.Navy
        Me.TextBox524.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox524.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox524.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox524.Value = "= Fields.PN_Disc5"
        '
        'TextBox525
        '
        Me.TextBox525.Name = "TextBox525"
        Me.TextBox525.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox525.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox525.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox525.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox525.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox525.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox525.Style.Color = System.Drawing.Color.Navy
        Me.TextBox525.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox525.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox525.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox525.Value = "= Fields.PN_Disc6"
        '
        'TextBox526
        '
        Me.TextBox526.Name = "TextBox526"
        Me.TextBox526.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox526.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox526.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox526.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox526.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox526.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox526.Style.Color = System.Drawing.Color.Navy
        Me.TextBox526.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox526.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox526.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox526.Value = "= Fields.PN_Disc7"
        '
        'TextBox527
        '
        Me.TextBox527.Name = "TextBox527"
        Me.TextBox527.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox527.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox527.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox527.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox527.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox527.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox527.Style.Color = System.Drawing.Color.Navy
        Me.TextBox527.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox527.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox527.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox527.Value = "= Fields.PN_Disc8"
        '
        'TextBox528
        '
        Me.TextBox528.Name = "TextBox528"
        Me.TextBox528.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5599999427795410R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox528.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox528.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox528.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox528.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox528.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox528.Style.Color = System.Drawing.Color.Navy
        Me.TextBox528.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox528.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox528.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox528.Value = "= Fields.PN_Disc9"
        '
        'TextBox529
        '
        Me.TextBox529.Name = "TextBox529"
        Me.TextBox529.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox529.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox529.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox529.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox529.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox529.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox529.Style.Color = System.Drawing.Color.Navy
        Me.TextBox529.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox529.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox529.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox529.Value = "= Fields.PN_Disc10"
        '
        'TextBox536
        '
        Me.TextBox536.Name = "TextBox536"
        Me.TextBox536.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3477087020874023R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox536.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox536.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox536.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox536.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox536.Style.Color = System.Drawing.Color.Navy
        Me.TextBox536.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox536.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox536.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox536.Value = "Percentagem de Positivas"
        '
        'TextBox537
        '
        Me.TextBox537.Name = "TextBox537"
        Me.TextBox537.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox537.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox537.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox537.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox537.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox537.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox537.Style.Color = System.Drawing.Color.Navy
        Me.TextBox537.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox537.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox537.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox537.Value = "= Fields.PP_Disc1"
        '
        'TextBox538
        '
        Me.TextBox538.Name = "TextBox538"
        Me.TextBox538.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox538.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox538.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox538.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox538.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox538.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox538.Style.Color = System.Drawing.Color.Navy
        Me.TextBox538.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox538.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox538.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox538.Value = "= Fields.PP_Disc2"
        '
        'TextBox539
        '
        Me.TextBox539.Name = "TextBox539"
        Me.TextBox539.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5599999427795410R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox539.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox539.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox539.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox539.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox539.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox539.Style.Color = System.Drawing.Color.Navy
        Me.TextBox539.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox539.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox539.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox539.Value = "= Fields.PP_Disc3"
        '
        'TextBox540
        '
        Me.TextBox540.Name = "TextBox540"
        Me.TextBox540.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5599999427795410R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox540.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox540.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox540.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox540.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox540.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox540.Style.Color = System.Drawing.Color.Navy
        Me.TextBox540.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox540.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox540.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox540.Value = "= Fields.PP_Disc4"
        '
        'TextBox541
        '
        Me.TextBox541.Name = "TextBox541"
        Me.TextBox541.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox541.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox541.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox541.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox541.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox541.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox541.Style.Color = System.Drawing.Color.Navy
        Me.TextBox541.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox541.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox541.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox541.Value = "= Fields.PP_Disc5"
        '
        'TextBox542
        '
        Me.TextBox542.Name = "TextBox542"
        Me.TextBox542.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox542.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox542.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox542.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox542.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox542.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox542.Style.Color = System.Drawing.Color.Navy
        Me.TextBox542.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox542.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox542.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox542.Value = "= Fields.PP_Disc6"
        '
        'TextBox543
        '
        Me.TextBox543.Name = "TextBox543"
        Me.TextBox543.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox543.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox543.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox543.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox543.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox543.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox543.Style.Color = System.Drawing.Color.Navy
        Me.TextBox543.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox543.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox543.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox543.Value = "= Fields.PP_Disc7"
        '
        'TextBox544
        '
        Me.TextBox544.Name = "TextBox544"
        Me.TextBox544.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox544.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox544.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox544.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox544.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox544.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox544.Style.Color = System.Drawing.Color.Navy
        Me.TextBox544.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox544.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox544.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox544.Value = "= Fields.PP_Disc8"
        '
        'TextBox545
        '
        Me.TextBox545.Name = "TextBox545"
        Me.TextBox545.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5599999427795410R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox545.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox545.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox545.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox545.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox545.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox545.Style.Color = System.Drawing.Color.Navy
        Me.TextBox545.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox545.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox545.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox545.Value = "= Fields.PP_Disc9"
        '
        'TextBox546
        '
        Me.TextBox546.Name = "TextBox546"
        Me.TextBox546.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox546.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox546.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox546.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox546.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox546.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox546.Style.Color = System.Drawing.Color.Navy
        Me.TextBox546.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox546.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox546.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox546.Value = "= Fields.PP_Disc10"
        '
        'TextBox356
        '
        Me.TextBox356.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.310380935668945R), Telerik.Reporting.Drawing.Unit.Cm(1.190199851989746R))
        Me.TextBox356.Name = "TextBox356"
        Me.TextBox356.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3139612674713135R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox356.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox356.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox356.Value = " "
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorio.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'Relatorio
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "SubEstatistica_comMencoes"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
