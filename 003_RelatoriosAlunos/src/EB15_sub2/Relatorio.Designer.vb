Namespace Relatorios.Alunos.EB15_sub2
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Me.TextBox158 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.txtAno1 = New Telerik.Reporting.TextBox()
        Me.txtAnoEscolar1 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.txtAno2 = New Telerik.Reporting.TextBox()
        Me.txtAnoEscolar2 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.TextBox101 = New Telerik.Reporting.TextBox()
        Me.TextBox102 = New Telerik.Reporting.TextBox()
        Me.TextBox117 = New Telerik.Reporting.TextBox()
        Me.txtAno3 = New Telerik.Reporting.TextBox()
        Me.txtAnoEscolar3 = New Telerik.Reporting.TextBox()
        Me.TextBox115 = New Telerik.Reporting.TextBox()
        Me.TextBox113 = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.TextBox107 = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.txtAno4 = New Telerik.Reporting.TextBox()
        Me.txtAnoEscolar4 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.txtAno5 = New Telerik.Reporting.TextBox()
        Me.txtAnoEscolar5 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.txtAno6 = New Telerik.Reporting.TextBox()
        Me.txtAnoEscolar6 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox119 = New Telerik.Reporting.TextBox()
        Me.TextBox121 = New Telerik.Reporting.TextBox()
        Me.TextBox123 = New Telerik.Reporting.TextBox()
        Me.TextBox125 = New Telerik.Reporting.TextBox()
        Me.TextBox127 = New Telerik.Reporting.TextBox()
        Me.TextBox128 = New Telerik.Reporting.TextBox()
        Me.txtAno7 = New Telerik.Reporting.TextBox()
        Me.txtAnoEscolar7 = New Telerik.Reporting.TextBox()
        Me.TextBox131 = New Telerik.Reporting.TextBox()
        Me.TextBox132 = New Telerik.Reporting.TextBox()
        Me.TextBox133 = New Telerik.Reporting.TextBox()
        Me.TextBox134 = New Telerik.Reporting.TextBox()
        Me.TextBox135 = New Telerik.Reporting.TextBox()
        Me.TextBox136 = New Telerik.Reporting.TextBox()
        Me.TextBox137 = New Telerik.Reporting.TextBox()
        Me.txtAno8 = New Telerik.Reporting.TextBox()
        Me.txtAnoEscolar8 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox104 = New Telerik.Reporting.TextBox()
        Me.TextBox106 = New Telerik.Reporting.TextBox()
        Me.TextBox108 = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.TextBox112 = New Telerik.Reporting.TextBox()
        Me.TextBox114 = New Telerik.Reporting.TextBox()
        Me.TextBox116 = New Telerik.Reporting.TextBox()
        Me.TextBox118 = New Telerik.Reporting.TextBox()
        Me.TextBox120 = New Telerik.Reporting.TextBox()
        Me.TextBox122 = New Telerik.Reporting.TextBox()
        Me.TextBox124 = New Telerik.Reporting.TextBox()
        Me.TextBox126 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.txtClass1 = New Telerik.Reporting.TextBox()
        Me.txtClass2 = New Telerik.Reporting.TextBox()
        Me.txtClass3 = New Telerik.Reporting.TextBox()
        Me.txtClass4 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.txtClass8 = New Telerik.Reporting.TextBox()
        Me.txtClass7 = New Telerik.Reporting.TextBox()
        Me.txtClass6 = New Telerik.Reporting.TextBox()
        Me.txtClass5 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox158
        '
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.659999370574951), Telerik.Reporting.Drawing.Unit.Cm(1.700000286102295))
        Me.TextBox158.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox158.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox158.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox158.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox158.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox158.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox158.Style.Color = System.Drawing.Color.Navy
        Me.TextBox158.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox158.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox158.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox158.StyleName = ""
        Me.TextBox158.Value = "Disciplina"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500000596046448), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox1.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox1.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "1ºP"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox4.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox4.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.Color = System.Drawing.Color.Navy
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "2ºP"
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox6.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox6.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.Color = System.Drawing.Color.Navy
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "3ºP"
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox2.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox2.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "CE1"
        '
        'TextBox93
        '
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500000596046448), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448))
        Me.TextBox93.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox93.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox93.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox93.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox93.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox93.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox93.Style.Color = System.Drawing.Color.Navy
        Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox93.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox93.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox93.Value = "CE2"
        '
        'TextBox91
        '
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448))
        Me.TextBox91.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox91.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox91.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox91.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox91.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox91.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox91.Style.Color = System.Drawing.Color.Navy
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox91.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "CF"
        '
        'TextBox89
        '
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500000596046448), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448))
        Me.TextBox89.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox89.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox89.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox89.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox89.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox89.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox89.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox89.Style.Color = System.Drawing.Color.Navy
        Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox89.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox89.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox89.Value = "FT"
        '
        'txtAno1
        '
        Me.txtAno1.Name = "txtAno1"
        Me.txtAno1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.25), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027))
        Me.txtAno1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAno1.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAno1.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtAno1.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAno1.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAno1.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtAno1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAno1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAno1.Style.Color = System.Drawing.Color.Navy
        Me.txtAno1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAno1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAno1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAno1.StyleName = ""
        Me.txtAno1.Value = ""
        '
        'txtAnoEscolar1
        '
        Me.txtAnoEscolar1.Name = "txtAnoEscolar1"
        Me.txtAnoEscolar1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.25), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027))
        Me.txtAnoEscolar1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoEscolar1.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAnoEscolar1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoEscolar1.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAnoEscolar1.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAnoEscolar1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAnoEscolar1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoEscolar1.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoEscolar1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAnoEscolar1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoEscolar1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoEscolar1.StyleName = ""
        Me.txtAnoEscolar1.Value = ""
        '
        'TextBox87
        '
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448))
        Me.TextBox87.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox87.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox87.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox87.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox87.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox87.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox87.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox87.Style.Color = System.Drawing.Color.Navy
        Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox87.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox87.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox87.Value = "1ºP"
        '
        'TextBox85
        '
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500000596046448), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448))
        Me.TextBox85.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox85.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox85.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox85.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox85.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox85.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox85.Style.Color = System.Drawing.Color.Navy
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox85.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.Value = "2ºP"
        '
        'TextBox83
        '
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448))
        Me.TextBox83.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox83.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox83.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox83.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox83.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox83.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox83.Style.Color = System.Drawing.Color.Navy
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox83.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox83.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox83.Value = "3ºP"
        '
        'TextBox81
        '
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448))
        Me.TextBox81.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox81.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox81.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox81.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox81.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox81.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox81.Style.Color = System.Drawing.Color.Navy
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox81.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox81.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox81.Value = "CE1"
        '
        'TextBox79
        '
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448))
        Me.TextBox79.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox79.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox79.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox79.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox79.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox79.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox79.Style.Color = System.Drawing.Color.Navy
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox79.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.Value = "CE2"
        '
        'TextBox71
        '
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448))
        Me.TextBox71.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox71.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox71.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox71.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox71.Style.Color = System.Drawing.Color.Navy
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox71.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.Value = "CF"
        '
        'TextBox69
        '
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448))
        Me.TextBox69.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox69.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox69.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox69.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox69.Style.Color = System.Drawing.Color.Navy
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox69.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.Value = "FT"
        '
        'txtAno2
        '
        Me.txtAno2.Name = "txtAno2"
        Me.txtAno2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.250000476837158), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027))
        Me.txtAno2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAno2.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtAno2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAno2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAno2.Style.Color = System.Drawing.Color.Navy
        Me.txtAno2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAno2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAno2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAno2.StyleName = ""
        Me.txtAno2.Value = ""
        '
        'txtAnoEscolar2
        '
        Me.txtAnoEscolar2.Name = "txtAnoEscolar2"
        Me.txtAnoEscolar2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.250000476837158), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027))
        Me.txtAnoEscolar2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoEscolar2.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAnoEscolar2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoEscolar2.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAnoEscolar2.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAnoEscolar2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAnoEscolar2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoEscolar2.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoEscolar2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAnoEscolar2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoEscolar2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoEscolar2.StyleName = ""
        Me.txtAnoEscolar2.Value = ""
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500000596046448), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448))
        Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox9.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox9.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox9.Style.Color = System.Drawing.Color.Navy
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "1ºP"
        '
        'TextBox95
        '
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500000596046448), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448))
        Me.TextBox95.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox95.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox95.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox95.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox95.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox95.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox95.Style.Color = System.Drawing.Color.Navy
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox95.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox95.Value = "2ºP"
        '
        'TextBox99
        '
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448))
        Me.TextBox99.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox99.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox99.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox99.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox99.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox99.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox99.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox99.Style.Color = System.Drawing.Color.Navy
        Me.TextBox99.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox99.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox99.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox99.Value = "3ºP"
        '
        'TextBox100
        '
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499999403953552), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448))
        Me.TextBox100.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox100.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox100.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox100.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox100.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox100.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox100.Style.Color = System.Drawing.Color.Navy
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox100.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.Value = "CE1"
        '
        'TextBox101
        '
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500000596046448), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448))
        Me.TextBox101.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox101.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox101.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox101.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox101.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox101.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox101.Style.Color = System.Drawing.Color.Navy
        Me.TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox101.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox101.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox101.Value = "CE2"
        '
        'TextBox102
        '
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448))
        Me.TextBox102.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox102.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox102.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox102.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox102.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox102.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox102.Style.Color = System.Drawing.Color.Navy
        Me.TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox102.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox102.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox102.Value = "CF"
        '
        'TextBox117
        '
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448))
        Me.TextBox117.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox117.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox117.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox117.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox117.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox117.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox117.Style.Color = System.Drawing.Color.Navy
        Me.TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox117.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox117.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox117.Value = "FT"
        '
        'txtAno3
        '
        Me.txtAno3.Name = "txtAno3"
        Me.txtAno3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.25), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027))
        Me.txtAno3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAno3.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtAno3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAno3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAno3.Style.Color = System.Drawing.Color.Navy
        Me.txtAno3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
End Namespace
