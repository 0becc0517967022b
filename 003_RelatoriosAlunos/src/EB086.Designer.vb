Namespace Relatorios.Alunos
Partial Class EB086
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtSetembro = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.txtOutubro = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.txtNovembro = New Telerik.Reporting.TextBox()
        Me.TextBox124 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.txtDezembro = New Telerik.Reporting.TextBox()
        Me.TextBox125 = New Telerik.Reporting.TextBox()
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.txtJaneiro = New Telerik.Reporting.TextBox()
        Me.TextBox130 = New Telerik.Reporting.TextBox()
        Me.TextBox112 = New Telerik.Reporting.TextBox()
        Me.txtFevereiro = New Telerik.Reporting.TextBox()
        Me.TextBox131 = New Telerik.Reporting.TextBox()
        Me.TextBox113 = New Telerik.Reporting.TextBox()
        Me.txtMarco = New Telerik.Reporting.TextBox()
        Me.TextBox128 = New Telerik.Reporting.TextBox()
        Me.TextBox118 = New Telerik.Reporting.TextBox()
        Me.txtAbril = New Telerik.Reporting.TextBox()
        Me.TextBox122 = New Telerik.Reporting.TextBox()
        Me.TextBox119 = New Telerik.Reporting.TextBox()
        Me.txtMaio = New Telerik.Reporting.TextBox()
        Me.TextBox116 = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.txtJunho = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.txtJulho = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.txtAgosto = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox121 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox101 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.TextBox104 = New Telerik.Reporting.TextBox()
        Me.TextBox102 = New Telerik.Reporting.TextBox()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.TextBox106 = New Telerik.Reporting.TextBox()
        Me.TextBox107 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivoTurma = New Telerik.Reporting.TextBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Me.txtImpresso = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(6.1920571327209473R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.3968749046325684R, Double)))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Color = System.Drawing.Color.Navy
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.StyleName = ""
        Me.TextBox3.Value = "Nome"
        '
        'TextBox23
        '
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.74999970197677612R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5820831060409546R, Double)))
        Me.TextBox23.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox23.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox23.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.Color = System.Drawing.Color.Navy
        Me.TextBox23.Style.Font.Bold = False
        Me.TextBox23.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "T"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.90010231733322144R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5820831060409546R, Double)))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox5.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox5.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Bold = False
        Me.TextBox5.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "H"
        '
        'txtSetembro
        '
        Me.txtSetembro.Name = "txtSetembro"
        Me.txtSetembro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.6501020193099976R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.81479173898696899R, Double)))
        Me.txtSetembro.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtSetembro.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtSetembro.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSetembro.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtSetembro.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtSetembro.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSetembro.Style.Color = System.Drawing.Color.Navy
        Me.txtSetembro.Style.Font.Bold = False
        Me.txtSetembro.Style.Font.Name = "Microsoft Sans Serif"
        Me.txtSetembro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSetembro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSetembro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSetembro.StyleName = ""
        Me.txtSetembro.Value = ""
        '
        'TextBox29
        '
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.74999982118606567R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5820831060409546R, Double)))
        Me.TextBox29.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox29.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox29.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.Color = System.Drawing.Color.Navy
        Me.TextBox29.Style.Font.Bold = False
        Me.TextBox29.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "T"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.90010231733322144R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5820831060409546R, Double)))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox11.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox11.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.Font.Bold = False
        Me.TextBox11.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "H"
        '
        'txtOutubro
        '
        Me.txtOutubro.Name = "txtOutubro"
        Me.txtOutubro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.6501021385192871R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.81479173898696899R, Double)))
        Me.txtOutubro.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtOutubro.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtOutubro.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtOutubro.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtOutubro.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtOutubro.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutubro.Style.Color = System.Drawing.Color.Navy
        Me.txtOutubro.Style.Font.Bold = False
        Me.txtOutubro.Style.Font.Name = "Microsoft Sans Serif"
        Me.txtOutubro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtOutubro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtOutubro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtOutubro.StyleName = ""
        Me.txtOutubro.Value = ""
        '
        'TextBox98
        '
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.74999982118606567R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5820831060409546R, Double)))
        Me.TextBox98.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox98.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox98.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox98.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox98.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox98.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox98.Style.Color = System.Drawing.Color.Navy
        Me.TextBox98.Style.Font.Bold = False
        Me.TextBox98.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox98.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox98.Value = "T"
        '
        'TextBox24
        '
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.90010231733322144R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5820831060409546R, Double)))
        Me.TextBox24.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox24.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox24.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.Color = System.Drawing.Color.Navy
        Me.TextBox24.Style.Font.Bold = False
        Me.TextBox24.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "H"
        '
        'txtNovembro
        '
        Me.txtNovembro.Name = "txtNovembro"
        Me.txtNovembro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.6501021385192871R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.81479173898696899R, Double)))
        Me.txtNovembro.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNovembro.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtNovembro.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNovembro.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNovembro.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNovembro.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNovembro.Style.Color = System.Drawing.Color.Navy
        Me.txtNovembro.Style.Font.Bold = False
        Me.txtNovembro.Style.Font.Name = "Microsoft Sans Serif"
        Me.txtNovembro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNovembro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNovembro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNovembro.StyleName = ""
        Me.txtNovembro.Value = ""
        '
        'TextBox124
        '
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.74999982118606567R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5820831060409546R, Double)))
        Me.TextBox124.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox124.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox124.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox124.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox124.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox124.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox124.Style.Color = System.Drawing.Color.Navy
        Me.TextBox124.Style.Font.Bold = False
        Me.TextBox124.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox124.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox124.Value = "T"
        '
        'TextBox91
        '
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.90010231733322144R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5820831060409546R, Double)))
        Me.TextBox91.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox91.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox91.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox91.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox91.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox91.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.Color = System.Drawing.Color.Navy
        Me.TextBox91.Style.Font.Bold = False
        Me.TextBox91.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "H"
        '
        'txtDezembro
        '
        Me.txtDezembro.Name = "txtDezembro"
        Me.txtDezembro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.6501021385192871R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.81479173898696899R, Double)))
        Me.txtDezembro.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDezembro.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDezembro.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDezembro.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDezembro.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDezembro.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDezembro.Style.Color = System.Drawing.Color.Navy
        Me.txtDezembro.Style.Font.Bold = False
        Me.txtDezembro.Style.Font.Name = "Microsoft Sans Serif"
        Me.txtDezembro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDezembro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDezembro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDezembro.StyleName = ""
        Me.txtDezembro.Value = ""
        '
        'TextBox125
        '
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.74999982118606567R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5820831060409546R, Double)))
        Me.TextBox125.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox125.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox125.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox125.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.Color = System.Drawing.Color.Navy
        Me.TextBox125.Style.Font.Bold = False
        Me.TextBox125.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox125.Value = "T"
        '
        'TextBox109
        '
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.90010333061218262R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5820831060409546R, Double)))
        Me.TextBox109.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox109.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox109.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox109.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox109.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox109.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.Color = System.Drawing.Color.Navy
        Me.TextBox109.Style.Font.Bold = False
        Me.TextBox109.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox109.Value = "H"
        '
        'txtJaneiro
        '
        Me.txtJaneiro.Name = "txtJaneiro"
        Me.txtJaneiro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.6501032114028931R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.81479173898696899R, Double)))
        Me.txtJaneiro.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtJaneiro.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtJaneiro.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtJaneiro.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtJaneiro.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtJaneiro.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtJaneiro.Style.Color = System.Drawing.Color.Navy
        Me.txtJaneiro.Style.Font.Bold = False
        Me.txtJaneiro.Style.Font.Name = "Microsoft Sans Serif"
        Me.txtJaneiro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtJaneiro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtJaneiro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtJaneiro.StyleName = ""
        Me.txtJaneiro.Value = ""
        '
        'TextBox130
        '
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.74999982118606567R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5820831060409546R, Double)))
        Me.TextBox130.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox130.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox130.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox130.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox130.Style.Color = System.Drawing.Color.Navy
        Me.TextBox130.Style.Font.Bold = False
        Me.TextBox130.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox130.Value = "T"
        '
        'TextBox112
        '
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.90010333061218262R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5820831060409546R, Double)))
        Me.TextBox112.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox112.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox112.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox112.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox112.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox112.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox112.Style.Color = System.Drawing.Color.Navy
        Me.TextBox112.Style.Font.Bold = False
        Me.TextBox112.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox112.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox112.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox112.Value = "H"
        '
        'txtFevereiro
        '
        Me.txtFevereiro.Name = "txtFevereiro"
        Me.txtFevereiro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.6501032114028931R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.81479173898696899R, Double)))
        Me.txtFevereiro.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtFevereiro.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtFevereiro.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFevereiro.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtFevereiro.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtFevereiro.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFevereiro.Style.Color = System.Drawing.Color.Navy
        Me.txtFevereiro.Style.Font.Bold = False
        Me.txtFevereiro.Style.Font.Name = "Microsoft Sans Serif"
        Me.txtFevereiro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFevereiro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFevereiro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFevereiro.StyleName = ""
        Me.txtFevereiro.Value = ""
        '
        'TextBox131
        '
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.74999982118606567R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5820831060409546R, Double)))
        Me.TextBox131.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox131.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox131.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox131.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox131.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox131.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox131.Style.Color = System.Drawing.Color.Navy
        Me.TextBox131.Style.Font.Bold = False
        Me.TextBox131.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox131.Value = "T"
        '
        'TextBox113
        '
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.90010333061218262R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5820831060409546R, Double)))
        Me.TextBox113.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox113.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox113.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox113.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox113.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox113.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox113.Style.Color = System.Drawing.Color.Navy
        Me.TextBox113.Style.Font.Bold = False
        Me.TextBox113.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox113.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox113.Value = "H"
        '
        'txtMarco
        '
        Me.txtMarco.Name = "txtMarco"
        Me.txtMarco.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.6501032114028931R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.81479173898696899R, Double)))
        Me.txtMarco.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtMarco.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtMarco.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMarco.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtMarco.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtMarco.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMarco.Style.Color = System.Drawing.Color.Navy
        Me.txtMarco.Style.Font.Bold = False
        Me.txtMarco.Style.Font.Name = "Microsoft Sans Serif"
        Me.txtMarco.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMarco.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMarco.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMarco.StyleName = ""
        Me.txtMarco.Value = ""
        '
        'TextBox128
        '
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.74999982118606567R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5820831060409546R, Double)))
        Me.TextBox128.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox128.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox128.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.Color = System.Drawing.Color.Navy
        Me.TextBox128.Style.Font.Bold = False
        Me.TextBox128.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.Value = "T"
        '
        'TextBox118
        '
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.90010231733322144R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5820831060409546R, Double)))
        Me.TextBox118.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox118.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox118.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox118.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox118.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox118.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.Color = System.Drawing.Color.Navy
        Me.TextBox118.Style.Font.Bold = False
        Me.TextBox118.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox118.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox118.Value = "H"
        '
        'txtAbril
        '
        Me.txtAbril.Name = "txtAbril"
        Me.txtAbril.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.6501021385192871R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.81479173898696899R, Double)))
        Me.txtAbril.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAbril.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAbril.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbril.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAbril.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAbril.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbril.Style.Color = System.Drawing.Color.Navy
        Me.txtAbril.Style.Font.Bold = False
        Me.txtAbril.Style.Font.Name = "Microsoft Sans Serif"
        Me.txtAbril.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbril.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbril.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbril.StyleName = ""
        Me.txtAbril.Value = ""
        '
        'TextBox122
        '
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.75000011920928955R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5820831060409546R, Double)))
        Me.TextBox122.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox122.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox122.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox122.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox122.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox122.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox122.Style.Color = System.Drawing.Color.Navy
        Me.TextBox122.Style.Font.Bold = False
        Me.TextBox122.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox122.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox122.Value = "T"
        '
        'TextBox119
        '
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.90010231733322144R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5820831060409546R, Double)))
        Me.TextBox119.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox119.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox119.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox119.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox119.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox119.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.Color = System.Drawing.Color.Navy
        Me.TextBox119.Style.Font.Bold = False
        Me.TextBox119.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox119.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox119.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox119.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox119.Value = "H"
        '
        'txtMaio
        '
        Me.txtMaio.Name = "txtMaio"
        Me.txtMaio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.6501024961471558R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.81479173898696899R, Double)))
        Me.txtMaio.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtMaio.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtMaio.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMaio.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtMaio.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtMaio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMaio.Style.Color = System.Drawing.Color.Navy
        Me.txtMaio.Style.Font.Bold = False
        Me.txtMaio.Style.Font.Name = "Microsoft Sans Serif"
        Me.txtMaio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMaio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMaio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMaio.StyleName = ""
        Me.txtMaio.Value = ""
        '
        'TextBox116
        '
        Me.TextBox116.Name = "TextBox116"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
End Namespace
