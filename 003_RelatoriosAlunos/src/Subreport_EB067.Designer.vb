Namespace Relatorios.Alunos
Partial Class Subreport_EB067
    Inherits Telerik.Reporting.Report

    'Requerido pelo Report Designer
    Private Sub InitializeComponent()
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
        Dim tableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim group As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group14 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group7 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group15 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSemHorasSemSabado = New Telerik.Reporting.GroupFooterSection()
        Me.Table3 = New Telerik.Reporting.Table()
        Me.HtmlTextBox7 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox8 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox9 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox10 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox11 = New Telerik.Reporting.HtmlTextBox()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterComHorasComSabado = New Telerik.Reporting.GroupFooterSection()
        Me.Table4 = New Telerik.Reporting.Table()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.HtmlTextBox12 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox13 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox14 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox15 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox16 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox17 = New Telerik.Reporting.HtmlTextBox()
        Me.groupFooterComHorasSemSabado = New Telerik.Reporting.GroupFooterSection()
        Me.Table5 = New Telerik.Reporting.Table()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.HtmlTextBox18 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox19 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox20 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox21 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox22 = New Telerik.Reporting.HtmlTextBox()
        Me.detailSemHorasComSabado = New Telerik.Reporting.DetailSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox2 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox3 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox4 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox5 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox6 = New Telerik.Reporting.HtmlTextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtTextBox40 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox43
        '
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7800004482269287R), Telerik.Reporting.Drawing.Unit.Cm(0.10000003129243851R))
        Me.TextBox43.StyleName = ""
        '
        'TextBox44
        '
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7800004482269287R), Telerik.Reporting.Drawing.Unit.Cm(0.9999994039535522R))
        Me.TextBox44.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox44.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox44.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox44.Style.Color = System.Drawing.Color.Black
        Me.TextBox44.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "2ª FEIRA"
        '
        'TextBox45
        '
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7800004482269287R), Telerik.Reporting.Drawing.Unit.Cm(0.10000003129243851R))
        Me.TextBox45.StyleName = ""
        '
        'TextBox46
        '
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7800004482269287R), Telerik.Reporting.Drawing.Unit.Cm(0.9999994039535522R))
        Me.TextBox46.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox46.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.Color = System.Drawing.Color.Black
        Me.TextBox46.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "3ª FEIRA"
        '
        'TextBox47
        '
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7800004482269287R), Telerik.Reporting.Drawing.Unit.Cm(0.10000003129243851R))
        Me.TextBox47.StyleName = ""
        '
        'TextBox48
        '
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7800004482269287R), Telerik.Reporting.Drawing.Unit.Cm(0.9999994039535522R))
        Me.TextBox48.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox48.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.Color = System.Drawing.Color.Black
        Me.TextBox48.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.StyleName = ""
        Me.TextBox48.Value = "4ª FEIRA"
        '
        'TextBox49
        '
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7800004482269287R), Telerik.Reporting.Drawing.Unit.Cm(0.10000003129243851R))
        Me.TextBox49.StyleName = ""
        '
        'TextBox50
        '
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7800004482269287R), Telerik.Reporting.Drawing.Unit.Cm(0.9999994039535522R))
        Me.TextBox50.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox50.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox50.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.Color = System.Drawing.Color.Black
        Me.TextBox50.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.StyleName = ""
        Me.TextBox50.Value = "5ª FEIRA"
        '
        'TextBox51
        '
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7800002098083496R), Telerik.Reporting.Drawing.Unit.Cm(0.10000003129243851R))
        Me.TextBox51.StyleName = ""
        '
        'TextBox52
        '
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7800002098083496R), Telerik.Reporting.Drawing.Unit.Cm(0.9999994039535522R))
        Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox52.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.Color = System.Drawing.Color.Black
        Me.TextBox52.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.StyleName = ""
        Me.TextBox52.Value = "6ª FEIRA"
        '
        'TextBox30
        '
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1926960945129395R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        Me.TextBox30.StyleName = ""
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1926960945129395R), Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox7.Style.Color = System.Drawing.Color.Black
        Me.TextBox7.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Horas"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.784550428390503R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        Me.TextBox11.StyleName = ""
        '
        'TextBox41
        '
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.784550428390503R), Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R))
        Me.TextBox41.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox41.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox41.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.Color = System.Drawing.Color.Black
        Me.TextBox41.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "2ª FEIRA"
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.784550428390503R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        Me.TextBox42.StyleName = ""
        '
        'TextBox53
        '
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.784550428390503R), Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R))
        Me.TextBox53.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox53.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.Color = System.Drawing.Color.Black
        Me.TextBox53.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.Value = "3ª FEIRA"
        '
        'TextBox54
        '
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.784550428390503R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        Me.TextBox54.StyleName = ""
        '
        'TextBox55
        '
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.784550428390503R), Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R))
        Me.TextBox55.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox55.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.Color = System.Drawing.Color.Black
        Me.TextBox55.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.StyleName = ""
        Me.TextBox55.Value = "4ª FEIRA"
        '
        'TextBox56
        '
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.784550428390503R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        Me.TextBox56.StyleName = ""
        '
        'TextBox57
        '
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.784550428390503R), Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R))
        Me.TextBox57.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox57.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.Color = System.Drawing.Color.Black
        Me.TextBox57.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.StyleName = ""
        Me.TextBox57.Value = "5ª FEIRA"
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.784550428390503R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        Me.TextBox58.StyleName = ""
        '
        'TextBox59
        '
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.784550428390503R), Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R))
        Me.TextBox59.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox59.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.Color = System.Drawing.Color.Black
        Me.TextBox59.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.StyleName = ""
        Me.TextBox59.Value = "6ª FEIRA"
        '
        'TextBox60
        '
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.784550428390503R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        Me.TextBox60.StyleName = ""
        '
        'TextBox61
        '
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.784550428390503R), Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R))
        Me.TextBox61.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox61.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.Color = System.Drawing.Color.Black
        Me.TextBox61.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.StyleName = ""
        Me.TextBox61.Value = "Sábado"
        '
        'TextBox63
        '
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.201205253601074R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000461935997R))
        Me.TextBox63.StyleName = ""
        '
        'TextBox64
        '
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.201205253601074R), Telerik.Reporting.Drawing.Unit.Cm(0.9999995231628418R))
        Me.TextBox64.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox64.Style.Color = System.Drawing.Color.Black
        Me.TextBox64.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.Value = "Horas"
        '
        'TextBox65
        '
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1397387981414795R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000461935997R))
        Me.TextBox65.StyleName = ""
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1397387981414795R), Telerik.Reporting.Drawing.Unit.Cm(0.9999995231628418R))
        Me.TextBox66.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox66.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.Color = System.Drawing.Color.Black
        Me.TextBox66.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "2ª FEIRA"
        '
        'TextBox67
        '
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1397387981414795R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000461935997R))
        Me.TextBox67.StyleName = ""
        '
        'TextBox68
        '
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1397387981414795R), Telerik.Reporting.Drawing.Unit.Cm(0.9999995231628418R))
        Me.TextBox68.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox68.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox68.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.Color = System.Drawing.Color.Black
        Me.TextBox68.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.Value = "3ª FEIRA"
        '
        'TextBox69
        '
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1397387981414795R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000461935997R))
        Me.TextBox69.StyleName = ""
        '
        'TextBox70
        '
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1397387981414795R), Telerik.Reporting.Drawing.Unit.Cm(0.9999995231628418R))
        Me.TextBox70.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox70.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.Color = System.Drawing.Color.Black
        Me.TextBox70.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.StyleName = ""
        Me.TextBox70.Value = "4ª FEIRA"
        '
        'TextBox71
        '
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1397387981414795R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000461935997R))
        Me.TextBox71.StyleName = ""
        '
        'TextBox72
        '
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1397387981414795R), Telerik.Reporting.Drawing.Unit.Cm(0.9999995231628418R))
        Me.TextBox72.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox72.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox72.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox72.Style.Color = System.Drawing.Color.Black
        Me.TextBox72.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox72.StyleName = ""
        Me.TextBox72.Value = "5ª FEIRA"
        '
        'TextBox73
        '
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1397387981414795R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000461935997R))
        Me.TextBox73.StyleName = ""
        '
        'TextBox74
        '
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1397387981414795R), Telerik.Reporting.Drawing.Unit.Cm(0.9999995231628418R))
        Me.TextBox74.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox74.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox74.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox74.Style.Color = System.Drawing.Color.Black
        Me.TextBox74.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox74.StyleName = ""
        Me.TextBox74.Value = "6ª FEIRA"
        '
        'TextBox35
        '
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000387430191R))
        Me.TextBox35.StyleName = ""
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.999999463558197R))
        Me.TextBox12.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.Color = System.Drawing.Color.Black
        Me.TextBox12.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "2ª FEIRA"
        '
        'TextBox36
        '
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000387430191R))
        Me.TextBox36.StyleName = ""
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.999999463558197R))
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Color = System.Drawing.Color.Black
        Me.TextBox16.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "3ª FEIRA"
        '
        'TextBox37
        '
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000387430191R))
        Me.TextBox37.StyleName = ""
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.999999463558197R))
        Me.TextBox20.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox20.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.Color = System.Drawing.Color.Black
        Me.TextBox20.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.StyleName = ""
        Me.TextBox20.Value = "4ª FEIRA"
        '
        'TextBox38
        '
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000387430191R))
        Me.TextBox38.StyleName = ""
        '
        'TextBox22
        '
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.999999463558197R))
        Me.TextBox22.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox22.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.Color = System.Drawing.Color.Black
        Me.TextBox22.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.StyleName = ""
        Me.TextBox22.Value = "5ª FEIRA"
        '
        'TextBox39
        '
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000387430191R))
        Me.TextBox39.StyleName = ""
        '
        'TextBox24
        '
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.999999463558197R))
        Me.TextBox24.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox24.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.Color = System.Drawing.Color.Black
        Me.TextBox24.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.StyleName = ""
        Me.TextBox24.Value = "6ª FEIRA"
        '
        'TextBox40
        '
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000387430191R))
        Me.TextBox40.StyleName = ""
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.999999463558197R))
        Me.TextBox26.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox26.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.Color = System.Drawing.Color.Black
        Me.TextBox26.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.StyleName = ""
        Me.TextBox26.Value = "Sábado"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.741156578063965R), Telerik.Reporting.Drawing.Unit.Cm(0.09999999403953552R))
        Me.TextBox5.StyleName = ""
        '
        'TextBox31
        '
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.741155624389648R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox31.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.Color = System.Drawing.Color.Black
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "Disciplina"
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2434306144714355R), Telerik.Reporting.Drawing.Unit.Cm(0.09999999403953552R))
        Me.TextBox6.StyleName = ""
        '
        'TextBox33
        '
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2434306144714355R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox33.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox33.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.Color = System.Drawing.Color.Black
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "Professor"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229160010814667R)
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = False
        Me.groupHeaderSection.Style.Visible = False
        '
        'groupFooterSemHorasSemSabado
        '
        Me.groupFooterSemHorasSemSabado.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5R)
        Me.groupFooterSemHorasSemSabado.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table3})
        Me.groupFooterSemHorasSemSabado.Name = "groupFooterSemHorasSemSabado"
        Me.groupFooterSemHorasSemSabado.Style.Visible = False
        '
        'Table3
        '
        Me.Table3.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Horario"))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.7800004482269287R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.7800004482269287R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.7800004482269287R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.7800004482269287R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.7800002098083496R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6999998688697815R)))
        Me.Table3.Body.SetCellContent(0, 0, Me.HtmlTextBox7)
        Me.Table3.Body.SetCellContent(0, 1, Me.HtmlTextBox8)
        Me.Table3.Body.SetCellContent(0, 2, Me.HtmlTextBox9)
        Me.Table3.Body.SetCellContent(0, 3, Me.HtmlTextBox10)
        Me.Table3.Body.SetCellContent(0, 4, Me.HtmlTextBox11)
        tableGroup2.Name = "group8"
        tableGroup2.ReportItem = Me.TextBox43
        tableGroup1.ChildGroups.Add(tableGroup2)
        tableGroup1.Name = "tableGroup1"
        tableGroup1.ReportItem = Me.TextBox44
        tableGroup4.Name = "group9"
        tableGroup4.ReportItem = Me.TextBox45
        tableGroup3.ChildGroups.Add(tableGroup4)
        tableGroup3.Name = "tableGroup2"
        tableGroup3.ReportItem = Me.TextBox46
        tableGroup6.Name = "group10"
        tableGroup6.ReportItem = Me.TextBox47
        tableGroup5.ChildGroups.Add(tableGroup6)
        tableGroup5.Name = "group3"
        tableGroup5.ReportItem = Me.TextBox48
        tableGroup8.Name = "group11"
        tableGroup8.ReportItem = Me.TextBox49
        tableGroup7.ChildGroups.Add(tableGroup8)
        tableGroup7.Name = "group4"
        tableGroup7.ReportItem = Me.TextBox50
        tableGroup10.Name = "group12"
        tableGroup10.ReportItem = Me.TextBox51
        tableGroup9.ChildGroups.Add(tableGroup10)
        tableGroup9.Name = "group5"
        tableGroup9.ReportItem = Me.TextBox52
        Me.Table3.ColumnGroups.Add(tableGroup1)
        Me.Table3.ColumnGroups.Add(tableGroup3)
        Me.Table3.ColumnGroups.Add(tableGroup5)
        Me.Table3.ColumnGroups.Add(tableGroup7)
        Me.Table3.ColumnGroups.Add(tableGroup9)
        Me.Table3.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox7, Me.HtmlTextBox8, Me.HtmlTextBox9, Me.HtmlTextBox10, Me.HtmlTextBox11, Me.TextBox44, Me.TextBox43, Me.TextBox46, Me.TextBox45, Me.TextBox48, Me.TextBox47, Me.TextBox50, Me.TextBox49, Me.TextBox52, Me.TextBox51})
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table3.Name = "Table3"
        tableGroup11.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup11.Name = "detailTableGroup"
        Me.Table3.RowGroups.Add(tableGroup11)
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.900001525878906R), Telerik.Reporting.Drawing.Unit.Cm(1.7999993562698364R))
        Me.Table3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'HtmlTextBox7
        '
        Me.HtmlTextBox7.Name = "HtmlTextBox7"
        Me.HtmlTextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7800004482269287R), Telerik.Reporting.Drawing.Unit.Cm(0.6999998688697815R))
        Me.HtmlTextBox7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox7.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox7.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBox7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.HtmlTextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox7.Value = "=Fields.Disciplina_2feira"
        '
        'HtmlTextBox8
        '
        Me.HtmlTextBox8.Name = "HtmlTextBox8"
        Me.HtmlTextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7800004482269287R), Telerik.Reporting.Drawing.Unit.Cm(0.6999998688697815R))
        Me.HtmlTextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox8.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox8.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.HtmlTextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox8.Value = "=Fields.Disciplina_3feira"
        '
        'HtmlTextBox9
        '
        Me.HtmlTextBox9.Name = "HtmlTextBox9"
        Me.HtmlTextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7800004482269287R), Telerik.Reporting.Drawing.Unit.Cm(0.6999998688697815R))
        Me.HtmlTextBox9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox9.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox9.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBox9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.HtmlTextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox9.Value = "=Fields.Disciplina_4feira"
        '
        'HtmlTextBox10
        '
        Me.HtmlTextBox10.Name = "HtmlTextBox10"
        Me.HtmlTextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7800004482269287R), Telerik.Reporting.Drawing.Unit.Cm(0.6999998688697815R))
        Me.HtmlTextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox10.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox10.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBox10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.HtmlTextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox10.Value = "=Fields.Disciplina_5feira"
        '
        'HtmlTextBox11
        '
        Me.HtmlTextBox11.Name = "HtmlTextBox11"
        Me.HtmlTextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7800002098083496R), Telerik.Reporting.Drawing.Unit.Cm(0.6999998688697815R))
        Me.HtmlTextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox11.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox11.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBox11.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.HtmlTextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox11.Value = "=Fields.Disciplina_6feira"
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        '
        'groupFooterComHorasComSabado
        '
        Me.groupFooterComHorasComSabado.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842R)
        Me.groupFooterComHorasComSabado.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table4})
        Me.groupFooterComHorasComSabado.Name = "groupFooterComHorasComSabado"
        Me.groupFooterComHorasComSabado.Style.Visible = False
        '
        'Table4
        '
        Me.Table4.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Horario"))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.1926956176757812R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.7845499515533447R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.7845499515533447R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.7845499515533447R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.7845499515533447R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.7845499515533447R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.7845499515533447R)))
        Me.Table4.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R)))
        Me.Table4.Body.SetCellContent(0, 0, Me.TextBox9)
        Me.Table4.Body.SetCellContent(0, 1, Me.HtmlTextBox12)
        Me.Table4.Body.SetCellContent(0, 2, Me.HtmlTextBox13)
        Me.Table4.Body.SetCellContent(0, 3, Me.HtmlTextBox14)
        Me.Table4.Body.SetCellContent(0, 4, Me.HtmlTextBox15)
        Me.Table4.Body.SetCellContent(0, 5, Me.HtmlTextBox16)
        Me.Table4.Body.SetCellContent(0, 6, Me.HtmlTextBox17)
        tableGroup13.Name = "group7"
        tableGroup13.ReportItem = Me.TextBox30
        tableGroup12.ChildGroups.Add(tableGroup13)
        tableGroup12.Name = "tableGroup"
        tableGroup12.ReportItem = Me.TextBox7
        tableGroup15.Name = "group8"
        tableGroup15.ReportItem = Me.TextBox11
        tableGroup14.ChildGroups.Add(tableGroup15)
        tableGroup14.Name = "tableGroup1"
        tableGroup14.ReportItem = Me.TextBox41
        tableGroup17.Name = "group9"
        tableGroup17.ReportItem = Me.TextBox42
        tableGroup16.ChildGroups.Add(tableGroup17)
        tableGroup16.Name = "tableGroup2"
        tableGroup16.ReportItem = Me.TextBox53
        tableGroup19.Name = "group10"
        tableGroup19.ReportItem = Me.TextBox54
        tableGroup18.ChildGroups.Add(tableGroup19)
        tableGroup18.Name = "group3"
        tableGroup18.ReportItem = Me.TextBox55
        tableGroup21.Name = "group11"
        tableGroup21.ReportItem = Me.TextBox56
        tableGroup20.ChildGroups.Add(tableGroup21)
        tableGroup20.Name = "group4"
        tableGroup20.ReportItem = Me.TextBox57
        tableGroup23.Name = "group12"
        tableGroup23.ReportItem = Me.TextBox58
        tableGroup22.ChildGroups.Add(tableGroup23)
        tableGroup22.Name = "group5"
        tableGroup22.ReportItem = Me.TextBox59
        tableGroup25.Name = "group13"
        tableGroup25.ReportItem = Me.TextBox60
        tableGroup24.ChildGroups.Add(tableGroup25)
        tableGroup24.Name = "group6"
        tableGroup24.ReportItem = Me.TextBox61
        Me.Table4.ColumnGroups.Add(tableGroup12)
        Me.Table4.ColumnGroups.Add(tableGroup14)
        Me.Table4.ColumnGroups.Add(tableGroup16)
        Me.Table4.ColumnGroups.Add(tableGroup18)
        Me.Table4.ColumnGroups.Add(tableGroup20)
        Me.Table4.ColumnGroups.Add(tableGroup22)
        Me.Table4.ColumnGroups.Add(tableGroup24)
        Me.Table4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox9, Me.HtmlTextBox12, Me.HtmlTextBox13, Me.HtmlTextBox14, Me.HtmlTextBox15, Me.HtmlTextBox16, Me.HtmlTextBox17, Me.TextBox7, Me.TextBox30, Me.TextBox41, Me.TextBox11, Me.TextBox53, Me.TextBox42, Me.TextBox55, Me.TextBox54, Me.TextBox57, Me.TextBox56, Me.TextBox59, Me.TextBox58, Me.TextBox61, Me.TextBox60})
        Me.Table4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table4.Name = "Table4"
        tableGroup26.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup26.Name = "detailTableGroup"
        Me.Table4.RowGroups.Add(tableGroup26)
        Me.Table4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842R))
        Me.Table4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox9
        '
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule2.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1926960945129395R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "=Fields.Horas"
        '
        'HtmlTextBox12
        '
        Me.HtmlTextBox12.Name = "HtmlTextBox12"
        Me.HtmlTextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.784550428390503R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.HtmlTextBox12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox12.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox12.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBox12.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.HtmlTextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox12.Value = "=Fields.Disciplina_2feira"
        '
        'HtmlTextBox13
        '
        Me.HtmlTextBox13.Name = "HtmlTextBox13"
        Me.HtmlTextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.784550428390503R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.HtmlTextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox13.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox13.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBox13.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.HtmlTextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox13.Value = "=Fields.Disciplina_3feira"
        '
        'HtmlTextBox14
        '
        Me.HtmlTextBox14.Name = "HtmlTextBox14"
        Me.HtmlTextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.784550428390503R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.HtmlTextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox14.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox14.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBox14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.HtmlTextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox14.Value = "=Fields.Disciplina_4feira"
        '
        'HtmlTextBox15
        '
        Me.HtmlTextBox15.Name = "HtmlTextBox15"
        Me.HtmlTextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.784550428390503R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.HtmlTextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox15.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox15.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBox15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.HtmlTextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox15.Value = "=Fields.Disciplina_5feira"
        '
        'HtmlTextBox16
        '
        Me.HtmlTextBox16.Name = "HtmlTextBox16"
        Me.HtmlTextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.784550428390503R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.HtmlTextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox16.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox16.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBox16.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.HtmlTextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox16.Value = "=Fields.Disciplina_6feira"
        '
        'HtmlTextBox17
        '
        Me.HtmlTextBox17.Name = "HtmlTextBox17"
        Me.HtmlTextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.784550428390503R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.HtmlTextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox17.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox17.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox17.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox17.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBox17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.HtmlTextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox17.Value = "=Fields.Disciplina_sabado"
        '
        'groupFooterComHorasSemSabado
        '
        Me.groupFooterComHorasSemSabado.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7999995946884155R)
        Me.groupFooterComHorasSemSabado.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table5})
        Me.groupFooterComHorasSemSabado.Name = "groupFooterComHorasSemSabado"
        Me.groupFooterComHorasSemSabado.Style.Visible = False
        '
        'Table5
        '
        Me.Table5.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Horario"))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.201205015182495R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.1397390365600586R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.1397390365600586R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.1397390365600586R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.1397390365600586R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.1397390365600586R)))
        Me.Table5.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6999999284744263R)))
        Me.Table5.Body.SetCellContent(0, 0, Me.TextBox62)
        Me.Table5.Body.SetCellContent(0, 1, Me.HtmlTextBox18)
        Me.Table5.Body.SetCellContent(0, 2, Me.HtmlTextBox19)
        Me.Table5.Body.SetCellContent(0, 3, Me.HtmlTextBox20)
        Me.Table5.Body.SetCellContent(0, 4, Me.HtmlTextBox21)
        Me.Table5.Body.SetCellContent(0, 5, Me.HtmlTextBox22)
        tableGroup28.Name = "group7"
        tableGroup28.ReportItem = Me.TextBox63
        tableGroup27.ChildGroups.Add(tableGroup28)
        tableGroup27.Name = "tableGroup"
        tableGroup27.ReportItem = Me.TextBox64
        tableGroup30.Name = "group8"
        tableGroup30.ReportItem = Me.TextBox65
        tableGroup29.ChildGroups.Add(tableGroup30)
        tableGroup29.Name = "tableGroup1"
        tableGroup29.ReportItem = Me.TextBox66
        tableGroup32.Name = "group9"
        tableGroup32.ReportItem = Me.TextBox67
        tableGroup31.ChildGroups.Add(tableGroup32)
        tableGroup31.Name = "tableGroup2"
        tableGroup31.ReportItem = Me.TextBox68
        tableGroup34.Name = "group10"
        tableGroup34.ReportItem = Me.TextBox69
        tableGroup33.ChildGroups.Add(tableGroup34)
        tableGroup33.Name = "group3"
        tableGroup33.ReportItem = Me.TextBox70
        tableGroup36.Name = "group11"
        tableGroup36.ReportItem = Me.TextBox71
        tableGroup35.ChildGroups.Add(tableGroup36)
        tableGroup35.Name = "group4"
        tableGroup35.ReportItem = Me.TextBox72
        tableGroup38.Name = "group12"
        tableGroup38.ReportItem = Me.TextBox73
        tableGroup37.ChildGroups.Add(tableGroup38)
        tableGroup37.Name = "group5"
        tableGroup37.ReportItem = Me.TextBox74
        Me.Table5.ColumnGroups.Add(tableGroup27)
        Me.Table5.ColumnGroups.Add(tableGroup29)
        Me.Table5.ColumnGroups.Add(tableGroup31)
        Me.Table5.ColumnGroups.Add(tableGroup33)
        Me.Table5.ColumnGroups.Add(tableGroup35)
        Me.Table5.ColumnGroups.Add(tableGroup37)
        Me.Table5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox62, Me.HtmlTextBox18, Me.HtmlTextBox19, Me.HtmlTextBox20, Me.HtmlTextBox21, Me.HtmlTextBox22, Me.TextBox64, Me.TextBox63, Me.TextBox66, Me.TextBox65, Me.TextBox68, Me.TextBox67, Me.TextBox70, Me.TextBox69, Me.TextBox72, Me.TextBox71, Me.TextBox74, Me.TextBox73})
        Me.Table5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table5.Name = "Table5"
        tableGroup39.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup39.Name = "detailTableGroup"
        Me.Table5.RowGroups.Add(tableGroup39)
        Me.Table5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.899900436401367R), Telerik.Reporting.Drawing.Unit.Cm(1.7999995946884155R))
        Me.Table5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox62
        '
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule3.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.201205253601074R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.Value = "=Fields.Horas"
        '
        'HtmlTextBox18
        '
        Me.HtmlTextBox18.Name = "HtmlTextBox18"
        Me.HtmlTextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1397387981414795R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.HtmlTextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox18.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox18.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox18.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBox18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.HtmlTextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox18.Value = "=Fields.Disciplina_2feira"
        '
        'HtmlTextBox19
        '
        Me.HtmlTextBox19.Name = "HtmlTextBox19"
        Me.HtmlTextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1397387981414795R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.HtmlTextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox19.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox19.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox19.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox19.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBox19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.HtmlTextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox19.Value = "=Fields.Disciplina_3feira"
        '
        'HtmlTextBox20
        '
        Me.HtmlTextBox20.Name = "HtmlTextBox20"
        Me.HtmlTextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1397387981414795R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.HtmlTextBox20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox20.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox20.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox20.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox20.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBox20.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.HtmlTextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox20.Value = "=Fields.Disciplina_4feira"
        '
        'HtmlTextBox21
        '
        Me.HtmlTextBox21.Name = "HtmlTextBox21"
        Me.HtmlTextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1397387981414795R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.HtmlTextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox21.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox21.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox21.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox21.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBox21.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.HtmlTextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox21.Value = "=Fields.Disciplina_5feira"
        '
        'HtmlTextBox22
        '
        Me.HtmlTextBox22.Name = "HtmlTextBox22"
        Me.HtmlTextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1397387981414795R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.HtmlTextBox22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox22.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox22.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox22.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox22.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox22.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBox22.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.HtmlTextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox22.Value = "=Fields.Disciplina_6feira"
        '
        'detailSemHorasComSabado
        '
        Me.detailSemHorasComSabado.Height = Telerik.Reporting.Drawing.Unit.Inch(0.7086614370346069R)
        Me.detailSemHorasComSabado.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.detailSemHorasComSabado.Name = "detailSemHorasComSabado"
        Me.detailSemHorasComSabado.Style.Visible = False
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Horario"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6999998688697815R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.HtmlTextBox1)
        Me.Table1.Body.SetCellContent(0, 1, Me.HtmlTextBox2)
        Me.Table1.Body.SetCellContent(0, 2, Me.HtmlTextBox3)
        Me.Table1.Body.SetCellContent(0, 3, Me.HtmlTextBox4)
        Me.Table1.Body.SetCellContent(0, 4, Me.HtmlTextBox5)
        Me.Table1.Body.SetCellContent(0, 5, Me.HtmlTextBox6)
        tableGroup41.Name = "group8"
        tableGroup41.ReportItem = Me.TextBox35
        tableGroup40.ChildGroups.Add(tableGroup41)
        tableGroup40.Name = "tableGroup1"
        tableGroup40.ReportItem = Me.TextBox12
        tableGroup43.Name = "group9"
        tableGroup43.ReportItem = Me.TextBox36
        tableGroup42.ChildGroups.Add(tableGroup43)
        tableGroup42.Name = "tableGroup2"
        tableGroup42.ReportItem = Me.TextBox16
        tableGroup45.Name = "group10"
        tableGroup45.ReportItem = Me.TextBox37
        tableGroup44.ChildGroups.Add(tableGroup45)
        tableGroup44.Name = "group3"
        tableGroup44.ReportItem = Me.TextBox20
        tableGroup47.Name = "group11"
        tableGroup47.ReportItem = Me.TextBox38
        tableGroup46.ChildGroups.Add(tableGroup47)
        tableGroup46.Name = "group4"
        tableGroup46.ReportItem = Me.TextBox22
        tableGroup49.Name = "group12"
        tableGroup49.ReportItem = Me.TextBox39
        tableGroup48.ChildGroups.Add(tableGroup49)
        tableGroup48.Name = "group5"
        tableGroup48.ReportItem = Me.TextBox24
        tableGroup51.Name = "group13"
        tableGroup51.ReportItem = Me.TextBox40
        tableGroup50.ChildGroups.Add(tableGroup51)
        tableGroup50.Name = "group6"
        tableGroup50.ReportItem = Me.TextBox26
        Me.Table1.ColumnGroups.Add(tableGroup40)
        Me.Table1.ColumnGroups.Add(tableGroup42)
        Me.Table1.ColumnGroups.Add(tableGroup44)
        Me.Table1.ColumnGroups.Add(tableGroup46)
        Me.Table1.ColumnGroups.Add(tableGroup48)
        Me.Table1.ColumnGroups.Add(tableGroup50)
        Me.Table1.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox1, Me.HtmlTextBox2, Me.HtmlTextBox3, Me.HtmlTextBox4, Me.HtmlTextBox5, Me.HtmlTextBox6, Me.TextBox12, Me.TextBox35, Me.TextBox16, Me.TextBox36, Me.TextBox20, Me.TextBox37, Me.TextBox22, Me.TextBox38, Me.TextBox24, Me.TextBox39, Me.TextBox26, Me.TextBox40})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        tableGroup52.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup52.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(tableGroup52)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(1.799999475479126R))
        Me.Table1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'HtmlTextBox1
        '
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.6999999284744263R))
        Me.HtmlTextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox1.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBox1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.HtmlTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox1.Value = "=Fields.Disciplina_2feira"
        '
        'HtmlTextBox2
        '
        Me.HtmlTextBox2.Name = "HtmlTextBox2"
        Me.HtmlTextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.6999999284744263R))
        Me.HtmlTextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox2.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBox2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.HtmlTextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox2.Value = "=Fields.Disciplina_3feira"
        '
        'HtmlTextBox3
        '
        Me.HtmlTextBox3.Name = "HtmlTextBox3"
        Me.HtmlTextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.6999999284744263R))
        Me.HtmlTextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox3.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBox3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.HtmlTextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox3.Value = "=Fields.Disciplina_4feira"
        '
        'HtmlTextBox4
        '
        Me.HtmlTextBox4.Name = "HtmlTextBox4"
        Me.HtmlTextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.6999999284744263R))
        Me.HtmlTextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox4.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBox4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.HtmlTextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox4.Value = "=Fields.Disciplina_5feira"
        '
        'HtmlTextBox5
        '
        Me.HtmlTextBox5.Name = "HtmlTextBox5"
        Me.HtmlTextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.6999999284744263R))
        Me.HtmlTextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox5.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox5.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBox5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.HtmlTextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox5.Value = "=Fields.Disciplina_6feira"
        '
        'HtmlTextBox6
        '
        Me.HtmlTextBox6.Name = "HtmlTextBox6"
        Me.HtmlTextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.6999999284744263R))
        Me.HtmlTextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox6.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox6.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox6.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.HtmlTextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBox6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.HtmlTextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox6.Value = "=Fields.Disciplina_sabado"
        '
        'TextBox14
        '
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule5.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule6.Style.Color = System.Drawing.Color.Navy
        Me.TextBox14.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5, formattingRule6})
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799283266067505R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox14.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = ""
        '
        'TextBox18
        '
        Me.TextBox18.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5, formattingRule6})
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799283266067505R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox18.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = ""
        '
        'TextBox21
        '
        Me.TextBox21.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5, formattingRule6})
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799283266067505R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox21.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.StyleName = ""
        Me.TextBox21.Value = ""
        '
        'TextBox23
        '
        Me.TextBox23.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5, formattingRule6})
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799283266067505R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox23.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.StyleName = ""
        Me.TextBox23.Value = ""
        '
        'TextBox25
        '
        Me.TextBox25.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5, formattingRule6})
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799283266067505R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox25.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.StyleName = ""
        Me.TextBox25.Value = ""
        '
        'TextBox27
        '
        Me.TextBox27.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5, formattingRule6})
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799283266067505R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox27.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox27.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.StyleName = ""
        Me.TextBox27.Value = ""
        '
        'TextBox8
        '
        formattingRule10.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule10.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule10})
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.807422161102295R), Telerik.Reporting.Drawing.Unit.Cm(0.7000001668930054R))
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox8.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = ""
        '
        'TextBox10
        '
        Me.TextBox10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule10})
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.807422161102295R), Telerik.Reporting.Drawing.Unit.Cm(0.7000001668930054R))
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox10.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = ""
        '
        'TextBox13
        '
        Me.TextBox13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule10})
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.807422161102295R), Telerik.Reporting.Drawing.Unit.Cm(0.7000001668930054R))
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox13.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox13.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.StyleName = ""
        Me.TextBox13.Value = ""
        '
        'TextBox15
        '
        Me.TextBox15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule10})
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.807422161102295R), Telerik.Reporting.Drawing.Unit.Cm(0.7000001668930054R))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox15.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.StyleName = ""
        Me.TextBox15.Value = ""
        '
        'TextBox17
        '
        Me.TextBox17.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule10})
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8074212074279785R), Telerik.Reporting.Drawing.Unit.Cm(0.7000001668930054R))
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox17.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.StyleName = ""
        Me.TextBox17.Value = ""
        '
        'TextBox19
        '
        Me.TextBox19.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule10})
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.787557363510132R), Telerik.Reporting.Drawing.Unit.Cm(0.7000001668930054R))
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox19.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox19.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.StyleName = ""
        Me.TextBox19.Value = ""
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.000000238418579R)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.133336305618286R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'Table2
        '
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ProfessoresDisciplinas"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(12.741156578063965R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.2434306144714355R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox32)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox34)
        tableGroup54.Name = "group1"
        tableGroup54.ReportItem = Me.TextBox5
        tableGroup53.ChildGroups.Add(tableGroup54)
        tableGroup53.Name = "tableGroup4"
        tableGroup53.ReportItem = Me.TextBox31
        tableGroup56.Name = "group2"
        tableGroup56.ReportItem = Me.TextBox6
        tableGroup55.ChildGroups.Add(tableGroup56)
        tableGroup55.Name = "tableGroup5"
        tableGroup55.ReportItem = Me.TextBox33
        Me.Table2.ColumnGroups.Add(tableGroup53)
        Me.Table2.ColumnGroups.Add(tableGroup55)
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox32, Me.TextBox34, Me.TextBox31, Me.TextBox5, Me.TextBox33, Me.TextBox6})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R))
        Me.Table2.Name = "Table2"
        tableGroup57.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup57.Name = "detailTableGroup1"
        Me.Table2.RowGroups.Add(tableGroup57)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.984586715698242R), Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R))
        Me.Table2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox32
        '
        formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule7.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7})
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.741155624389648R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox32.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox32.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox32.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "=Fields.Disciplina"
        '
        'TextBox34
        '
        Me.TextBox34.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7})
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2434306144714355R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox34.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox34.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox34.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "=Fields.Professor"
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R)
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTextBox40})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'txtTextBox40
        '
        Me.txtTextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTextBox40.Name = "txtTextBox40"
        Me.txtTextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R))
        Me.txtTextBox40.Style.Font.Bold = True
        Me.txtTextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.txtTextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTextBox40.Value = "Horário"
        '
        'Subreport_EB067
        '
        Me.DataSource = Me.ObjectDataSource1
        group.GroupFooter = Me.groupFooterSection
        group.GroupHeader = Me.groupHeaderSection
        group.Name = "group"
        group14.GroupFooter = Me.groupFooterSemHorasSemSabado
        group14.GroupHeader = Me.groupHeaderSection1
        group14.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group14.Name = "group14"
        group7.GroupFooter = Me.groupFooterComHorasComSabado
        group7.Name = "group7"
        group15.GroupFooter = Me.groupFooterComHorasSemSabado
        group15.Name = "group15"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group, group14, group7, group15})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection1, Me.groupFooterSemHorasSemSabado, Me.groupFooterComHorasComSabado, Me.groupFooterComHorasSemSabado, Me.detailSemHorasComSabado, Me.pageFooterSection1, Me.ReportFooterSection1, Me.PageHeaderSection1, Me.ReportHeaderSection1})
        Me.Name = "EB067"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
