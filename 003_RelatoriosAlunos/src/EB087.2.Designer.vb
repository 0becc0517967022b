Namespace Relatorios.Alunos
Partial Class EB087
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Required method for telerik Reporting designer support - 
    ''' do not change using code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.txtJulho = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.txtAgosto = New Telerik.Reporting.TextBox()
        Me.txtJunho = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.txtMaio = New Telerik.Reporting.TextBox()
        Me.txtJaneiro = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.txtFevereiro = New Telerik.Reporting.TextBox()
        Me.txtAbril = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.txtMarco = New Telerik.Reporting.TextBox()
        Me.txtNovembro = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.txtDezembro = New Telerik.Reporting.TextBox()
        Me.txtOutubro = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.txtSetembro = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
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
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox107 = New Telerik.Reporting.TextBox()
        Me.TextBox106 = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.TextBox104 = New Telerik.Reporting.TextBox()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.TextBox102 = New Telerik.Reporting.TextBox()
        Me.TextBox101 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.PictureBox2 = New Telerik.Reporting.PictureBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.groupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.6000000238418579R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox43, Me.TextBox42, Me.txtJulho, Me.TextBox40, Me.TextBox39, Me.TextBox38, Me.TextBox37, Me.txtAgosto, Me.txtJunho, Me.TextBox34, Me.TextBox33, Me.TextBox32, Me.TextBox31, Me.txtMaio, Me.txtJaneiro, Me.TextBox28, Me.TextBox27, Me.TextBox26, Me.TextBox25, Me.txtFevereiro, Me.txtAbril, Me.TextBox22, Me.TextBox21, Me.TextBox20, Me.TextBox19, Me.txtMarco, Me.txtNovembro, Me.TextBox16, Me.TextBox15, Me.TextBox14, Me.TextBox13, Me.txtDezembro, Me.txtOutubro, Me.TextBox10, Me.TextBox9, Me.TextBox7, Me.TextBox6, Me.txtSetembro, Me.TextBox44})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.174799680709839R), Telerik.Reporting.Drawing.Unit.Cm(1.4999994039535522R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Color = System.Drawing.Color.Navy
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "NOME"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.897390365600586R), Telerik.Reporting.Drawing.Unit.Cm(1.005516767501831R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.350000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.49999910593032837R))
        Me.TextBox43.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox43.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox43.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.TextBox43.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.TextBox43.Style.BorderColor.Top = System.Drawing.Color.[White]
        Me.TextBox43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.Color = System.Drawing.Color.Navy
        Me.TextBox43.Style.Font.Bold = False
        Me.TextBox43.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "T"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.897390365600586R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.778751850128174R), Telerik.Reporting.Drawing.Unit.Cm(1.0052154064178467R))
        Me.TextBox42.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox42.Style.BorderColor.Bottom = System.Drawing.Color.[White]
        Me.TextBox42.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox42.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.TextBox42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox42.Style.Color = System.Drawing.Color.Navy
        Me.TextBox42.Style.Font.Bold = False
        Me.TextBox42.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "TOTAL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HORAS"
        '
        'txtJulho
        '
        Me.txtJulho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.219682693481445R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtJulho.Name = "txtJulho"
        Me.txtJulho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.798866629600525R), Telerik.Reporting.Drawing.Unit.Cm(1.0052154064178467R))
        Me.txtJulho.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtJulho.Style.BorderColor.Bottom = System.Drawing.Color.[White]
        Me.txtJulho.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtJulho.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.txtJulho.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.txtJulho.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtJulho.Style.Color = System.Drawing.Color.Navy
        Me.txtJulho.Style.Font.Bold = False
        Me.txtJulho.Style.Font.Name = "Berlin Sans FB"
        Me.txtJulho.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtJulho.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtJulho.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtJulho.Value = ""
        '
        'TextBox40
        '
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.219682693481445R), Telerik.Reporting.Drawing.Unit.Cm(1.005516767501831R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.49000000953674316R))
        Me.TextBox40.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox40.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox40.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.TextBox40.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.TextBox40.Style.BorderColor.Top = System.Drawing.Color.[White]
        Me.TextBox40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.Color = System.Drawing.Color.Navy
        Me.TextBox40.Style.Font.Bold = False
        Me.TextBox40.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "T"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.119882583618164R), Telerik.Reporting.Drawing.Unit.Cm(1.005516767501831R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8987665772438049R), Telerik.Reporting.Drawing.Unit.Cm(0.49344828724861145R))
        Me.TextBox39.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox39.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox39.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.TextBox39.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.TextBox39.Style.BorderColor.Top = System.Drawing.Color.[White]
        Me.TextBox39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox39.Style.Color = System.Drawing.Color.Navy
        Me.TextBox39.Style.Font.Bold = False
        Me.TextBox39.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "H"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.997190475463867R), Telerik.Reporting.Drawing.Unit.Cm(1.005516767501831R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.49000000953674316R))
        Me.TextBox38.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.TextBox38.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.TextBox38.Style.BorderColor.Top = System.Drawing.Color.[White]
        Me.TextBox38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.Color = System.Drawing.Color.Navy
        Me.TextBox38.Style.Font.Bold = False
        Me.TextBox38.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "H"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.018850326538086R), Telerik.Reporting.Drawing.Unit.Cm(1.005516767501831R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9781416058540344R), Telerik.Reporting.Drawing.Unit.Cm(0.49344828724861145R))
        Me.TextBox37.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox37.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox37.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.TextBox37.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.TextBox37.Style.BorderColor.Top = System.Drawing.Color.[White]
        Me.TextBox37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.Color = System.Drawing.Color.Navy
        Me.TextBox37.Style.Font.Bold = False
        Me.TextBox37.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "T"
        '
        'txtAgosto
        '
        Me.txtAgosto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.018850326538086R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtAgosto.Name = "txtAgosto"
        Me.txtAgosto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.878341794013977R), Telerik.Reporting.Drawing.Unit.Cm(1.0052154064178467R))
        Me.txtAgosto.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAgosto.Style.BorderColor.Bottom = System.Drawing.Color.[White]
        Me.txtAgosto.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAgosto.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.txtAgosto.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.txtAgosto.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAgosto.Style.Color = System.Drawing.Color.Navy
        Me.txtAgosto.Style.Font.Bold = False
        Me.txtAgosto.Style.Font.Name = "Berlin Sans FB"
        Me.txtAgosto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAgosto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAgosto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAgosto.Value = ""
        '
        'txtJunho
        '
        Me.txtJunho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.394058227539062R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtJunho.Name = "txtJunho"
        Me.txtJunho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8254250288009644R), Telerik.Reporting.Drawing.Unit.Cm(1.0052154064178467R))
        Me.txtJunho.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtJunho.Style.BorderColor.Bottom = System.Drawing.Color.[White]
        Me.txtJunho.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtJunho.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.txtJunho.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.txtJunho.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtJunho.Style.Color = System.Drawing.Color.Navy
        Me.txtJunho.Style.Font.Bold = False
        Me.txtJunho.Style.Font.Name = "Berlin Sans FB"
        Me.txtJunho.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtJunho.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtJunho.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtJunho.Value = ""
        '
        'TextBox34
        '
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.394058227539062R), Telerik.Reporting.Drawing.Unit.Cm(1.005516767501831R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8993834853172302R), Telerik.Reporting.Drawing.Unit.Cm(0.49344828724861145R))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.TextBox34.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.TextBox34.Style.BorderColor.Top = System.Drawing.Color.[White]
        Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.Color = System.Drawing.Color.Navy
        Me.TextBox34.Style.Font.Bold = False
        Me.TextBox34.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "T"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.293642044067383R), Telerik.Reporting.Drawing.Unit.Cm(1.005516767501831R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9258397817611694R), Telerik.Reporting.Drawing.Unit.Cm(0.49000000953674316R))
        Me.TextBox33.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.TextBox33.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.TextBox33.Style.BorderColor.Top = System.Drawing.Color.[White]
        Me.TextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.Color = System.Drawing.Color.Navy
        Me.TextBox33.Style.Font.Bold = False
        Me.TextBox33.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "H"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.494474411010742R), Telerik.Reporting.Drawing.Unit.Cm(1.005516767501831R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8993834853172302R), Telerik.Reporting.Drawing.Unit.Cm(0.49344828724861145R))
        Me.TextBox32.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.TextBox32.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.TextBox32.Style.BorderColor.Top = System.Drawing.Color.[White]
        Me.TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.Color = System.Drawing.Color.Navy
        Me.TextBox32.Style.Font.Bold = False
        Me.TextBox32.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "H"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.594890594482422R), Telerik.Reporting.Drawing.Unit.Cm(1.005516767501831R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8993834853172302R), Telerik.Reporting.Drawing.Unit.Cm(0.49344828724861145R))
        Me.TextBox31.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.TextBox31.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.TextBox31.Style.BorderColor.Top = System.Drawing.Color.[White]
        Me.TextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.Color = System.Drawing.Color.Navy
        Me.TextBox31.Style.Font.Bold = False
        Me.TextBox31.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "T"
        '
        'txtMaio
        '
        Me.txtMaio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.594890594482422R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtMaio.Name = "txtMaio"
        Me.txtMaio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7989667654037476R), Telerik.Reporting.Drawing.Unit.Cm(1.0052154064178467R))
        Me.txtMaio.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtMaio.Style.BorderColor.Bottom = System.Drawing.Color.[White]
        Me.txtMaio.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMaio.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.txtMaio.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.txtMaio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMaio.Style.Color = System.Drawing.Color.Navy
        Me.txtMaio.Style.Font.Bold = False
        Me.txtMaio.Style.Font.Name = "Berlin Sans FB"
        Me.txtMaio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMaio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMaio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMaio.Value = ""
        '
        'txtJaneiro
        '
        Me.txtJaneiro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.37208366394043R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtJaneiro.Name = "txtJaneiro"
        Me.txtJaneiro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7986494302749634R), Telerik.Reporting.Drawing.Unit.Cm(1.0052162408828735R))
        Me.txtJaneiro.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtJaneiro.Style.BorderColor.Bottom = System.Drawing.Color.[White]
        Me.txtJaneiro.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtJaneiro.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.txtJaneiro.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.txtJaneiro.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtJaneiro.Style.Color = System.Drawing.Color.Navy
        Me.txtJaneiro.Style.Font.Bold = False
        Me.txtJaneiro.Style.Font.Name = "Berlin Sans FB"
        Me.txtJaneiro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtJaneiro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtJaneiro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtJaneiro.Value = ""
        '
        'TextBox28
        '
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.37208366394043R), Telerik.Reporting.Drawing.Unit.Cm(1.005516767501831R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.899482786655426R), Telerik.Reporting.Drawing.Unit.Cm(0.49344828724861145R))
        Me.TextBox28.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.TextBox28.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.TextBox28.Style.BorderColor.Top = System.Drawing.Color.[White]
        Me.TextBox28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.Color = System.Drawing.Color.Navy
        Me.TextBox28.Style.Font.Bold = False
        Me.TextBox28.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "T"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.27166748046875R), Telerik.Reporting.Drawing.Unit.Cm(1.005516767501831R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.899066150188446R), Telerik.Reporting.Drawing.Unit.Cm(0.49344828724861145R))
        Me.TextBox27.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.TextBox27.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.TextBox27.Style.BorderColor.Top = System.Drawing.Color.[White]
        Me.TextBox27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.Color = System.Drawing.Color.Navy
        Me.TextBox27.Style.Font.Bold = False
        Me.TextBox27.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "H"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.070516586303711R), Telerik.Reporting.Drawing.Unit.Cm(1.005516767501831R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9258414506912231R), Telerik.Reporting.Drawing.Unit.Cm(0.49000000953674316R))
        Me.TextBox26.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.TextBox26.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.TextBox26.Style.BorderColor.Top = System.Drawing.Color.[White]
        Me.TextBox26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.Color = System.Drawing.Color.Navy
        Me.TextBox26.Style.Font.Bold = False
        Me.TextBox26.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "H"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.17093276977539R), Telerik.Reporting.Drawing.Unit.Cm(1.005516767501831R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8993834853172302R), Telerik.Reporting.Drawing.Unit.Cm(0.49344828724861145R))
        Me.TextBox25.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.TextBox25.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.TextBox25.Style.BorderColor.Top = System.Drawing.Color.[White]
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.Color = System.Drawing.Color.Navy
        Me.TextBox25.Style.Font.Bold = False
        Me.TextBox25.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "T"
        '
        'txtFevereiro
        '
        Me.txtFevereiro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.17093276977539R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtFevereiro.Name = "txtFevereiro"
        Me.txtFevereiro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.825425148010254R), Telerik.Reporting.Drawing.Unit.Cm(1.0052154064178467R))
        Me.txtFevereiro.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtFevereiro.Style.BorderColor.Bottom = System.Drawing.Color.[White]
        Me.txtFevereiro.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFevereiro.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.txtFevereiro.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.txtFevereiro.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFevereiro.Style.Color = System.Drawing.Color.Navy
        Me.txtFevereiro.Style.Font.Bold = False
        Me.txtFevereiro.Style.Font.Name = "Berlin Sans FB"
        Me.txtFevereiro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFevereiro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFevereiro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFevereiro.Value = ""
        '
        'txtAbril
        '
        Me.txtAbril.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.795724868774414R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtAbril.Name = "txtAbril"
        Me.txtAbril.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7989667654037476R), Telerik.Reporting.Drawing.Unit.Cm(1.0052154064178467R))
        Me.txtAbril.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAbril.Style.BorderColor.Bottom = System.Drawing.Color.[White]
        Me.txtAbril.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbril.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.txtAbril.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.txtAbril.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbril.Style.Color = System.Drawing.Color.Navy
        Me.txtAbril.Style.Font.Bold = False
        Me.txtAbril.Style.Font.Name = "Berlin Sans FB"
        Me.txtAbril.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbril.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbril.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbril.Value = ""
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.795724868774414R), Telerik.Reporting.Drawing.Unit.Cm(1.005516767501831R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8993834853172302R), Telerik.Reporting.Drawing.Unit.Cm(0.49344828724861145R))
        Me.TextBox22.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.TextBox22.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.TextBox22.Style.BorderColor.Top = System.Drawing.Color.[White]
        Me.TextBox22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.Color = System.Drawing.Color.Navy
        Me.TextBox22.Style.Font.Bold = False
        Me.TextBox22.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "T"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.695308685302734R), Telerik.Reporting.Drawing.Unit.Cm(1.005516767501831R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8993834853172302R), Telerik.Reporting.Drawing.Unit.Cm(0.49344828724861145R))
        Me.TextBox21.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderColor.Left = System.Drawing.Color.[White]
        Me.TextBox21.Style.BorderColor.Right = System.Drawing.Color.[White]
        Me.TextBox21.Style.BorderColor.Top = System.Drawing.Color.[White]
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
End Namespace
