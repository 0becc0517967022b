Namespace Relatorios.Alunos
Partial Class AE017AR
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group4 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group5 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group6 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group7 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group8 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group9 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.txtFrequentou = New Telerik.Reporting.HtmlTextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.txt_MoradaAlunoAtualizacao = New Telerik.Reporting.TextBox()
        Me.txt_TelefoneAlunoAtualizacao = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.Shape7 = New Telerik.Reporting.Shape()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.groupToWhitePage = New Telerik.Reporting.GroupFooterSection()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupHeaderSection8 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection5 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection5 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txt_Impressao = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox123 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Dim pnlIdentificacao As Telerik.Reporting.Panel = New Telerik.Reporting.Panel()
        Dim TextBox5 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox6 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox11 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox20 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox21 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox25 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox27 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox101 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox102 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox103 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox104 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox105 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox106 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim pnlDadosPessoais As Telerik.Reporting.Panel = New Telerik.Reporting.Panel()
        Dim txt_NumeroAluno As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox4 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox3 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox2 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim txt_anoEscolar As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim txt_Turma As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox8 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim txt_numProcesso As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim txt_comentariosCabecalho As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox114 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox122 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim Panel2 As Telerik.Reporting.Panel = New Telerik.Reporting.Panel()
        Dim TextBox110 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox111 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox112 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox113 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim Shape5 As Telerik.Reporting.Shape = New Telerik.Reporting.Shape()
        Dim TextBox56 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox90 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox107 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox108 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox109 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox117 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim HtmlTextBox5 As Telerik.Reporting.HtmlTextBox = New Telerik.Reporting.HtmlTextBox()
        Dim HtmlTextBox6 As Telerik.Reporting.HtmlTextBox = New Telerik.Reporting.HtmlTextBox()
        Dim TextBox67 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim PB_Fotografia As Telerik.Reporting.PictureBox = New Telerik.Reporting.PictureBox()
        Dim groupHeaderSection6 As Telerik.Reporting.GroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Dim groupHeaderSection7 As Telerik.Reporting.GroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Dim groupFooterSection6 As Telerik.Reporting.GroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Dim groupFooterSection7 As Telerik.Reporting.GroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Dim TextBox36 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        ' 
        ' pnlIdentificacao
        ' 
        pnlIdentificacao.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox5, TextBox6, Me.TextBox9, TextBox11, Me.TextBox14, Me.TextBox15, Me.TextBox18, TextBox20, TextBox21, Me.TextBox23, TextBox25, TextBox27, Me.TextBox29, Me.TextBox31, Me.TextBox91, Me.TextBox94, Me.TextBox96, Me.TextBox97, Me.TextBox98, Me.TextBox99, Me.TextBox100, TextBox101, TextBox102, TextBox103, TextBox104, TextBox105, TextBox106})
        pnlIdentificacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666))
        pnlIdentificacao.Name = "pnlIdentificacao"
        pnlIdentificacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99989891052246), Telerik.Reporting.Drawing.Unit.Cm(3.5931267738342285))
        ' 
        ' TextBox5
        ' 
        TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(0))
        TextBox5.Name = "TextBox5"
        TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.599899768829346), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851))
        TextBox5.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox5.Style.Color = System.Drawing.Color.White
        TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5)
        TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox5.Value = "IDENTIFICAÇÃO DO ALUNO"
        ' 
        ' TextBox6
        ' 
        TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(0.5376402139663696))
        TextBox6.Name = "TextBox6"
        TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8998998403549194), Telerik.Reporting.Drawing.Unit.Cm(0.41451334953308105))
        TextBox6.Style.Color = System.Drawing.Color.Navy
        TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox6.Value = "Nome"
        ' 
        ' TextBox9
        ' 
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.200098991394043), Telerik.Reporting.Drawing.Unit.Cm(0.5376407504081726))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8998011350631714), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.TextBox9.Style.Color = System.Drawing.Color.Navy
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox9.Value = "Nascido em"
        ' 
        ' TextBox11
        ' 
        TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.021566936746239662), Telerik.Reporting.Drawing.Unit.Cm(1.0376406908035278))
        TextBox11.Name = "TextBox11"
        TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.178333044052124), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        TextBox11.Style.Color = System.Drawing.Color.Navy
        TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox11.Value = "Nº Doc."
        ' 
        ' TextBox14
        ' 
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.011358261108398), Telerik.Reporting.Drawing.Unit.Cm(1.0376410484313965))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9997999668121338), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.TextBox14.Style.Color = System.Drawing.Color.Navy
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "Data Validade"
        ' 
        ' TextBox15
        ' 
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.022191047668457), Telerik.Reporting.Drawing.Unit.Cm(1.0376410484313965))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8889658451080322), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.TextBox15.Style.Color = System.Drawing.Color.Navy
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "NISS"
        ' 
        ' TextBox18
        ' 
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.02208137512207), Telerik.Reporting.Drawing.Unit.Cm(1.0376410484313965))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8889658451080322), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.TextBox18.Style.Color = System.Drawing.Color.Navy
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "NIF"
        ' 
        ' TextBox20
        ' 
        TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00947508867830038), Telerik.Reporting.Drawing.Unit.Cm(1.5376410484313965))
        TextBox20.Name = "TextBox20"
        TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.490424871444702), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        TextBox20.Style.Color = System.Drawing.Color.Navy
        TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox20.Value = "Freguesia de Residência"
        ' 
        ' TextBox21
        ' 
        TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(2.0521531105041504))
        TextBox21.Name = "TextBox21"
        TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999000787734985), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        TextBox21.Style.Color = System.Drawing.Color.Navy
        TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox21.Value = "Filho de"
        ' 
        ' TextBox23
        ' 
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.022191047668457), Telerik.Reporting.Drawing.Unit.Cm(2.037640333175659))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8889658451080322), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.TextBox23.Style.Color = System.Drawing.Color.Navy
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "e de"
        ' 
        ' TextBox25
        ' 
        TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0093052793536117E-07), Telerik.Reporting.Drawing.Unit.Cm(2.552152156829834))
        TextBox25.Name = "TextBox25"
        TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999000787734985), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        TextBox25.Style.Color = System.Drawing.Color.Navy
        TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox25.Value = "Morada"
        ' 
        ' TextBox27
        ' 
        TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(3.037640333175659))
        TextBox27.Name = "TextBox27"
        TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6998997926712036), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        TextBox27.Style.Color = System.Drawing.Color.Navy
        TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox27.Value = "Cód. Postal"
        ' 
        ' TextBox29
        ' 
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.900100231170654), Telerik.Reporting.Drawing.Unit.Cm(3.0376415252685547))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7998000383377075), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.TextBox29.Style.Color = System.Drawing.Color.Navy
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "N.º Telefone"
        ' 
        ' TextBox31
        ' 
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.999899864196777), Telerik.Reporting.Drawing.Unit.Cm(3.0376415252685547))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6806352138519287), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.TextBox31.Style.Color = System.Drawing.Color.Navy
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "Email"
        ' 
        ' TextBox91
        ' 
        Me.TextBox91.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.90010005235672), Telerik.Reporting.Drawing.Unit.Cm(0.5376405119895935))
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.299798011779785), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.TextBox91.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox91.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "= Fields.NomeAluno"
        ' 
        ' TextBox94
        ' 
        Me.TextBox94.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649), Telerik.Reporting.Drawing.Unit.Cm(1.0376417636871338))
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8111584186553955), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox94.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.Value = "= Fields.NumBI"
        ' 
        ' TextBox96
        ' 
        Me.TextBox96.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.011358737945557), Telerik.Reporting.Drawing.Unit.Cm(1.0376417636871338))
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.010632038116455), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048))
        Me.TextBox96.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox96.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox96.Value = "= Fields.DataValidade"
        ' 
        ' TextBox97
        ' 
        Me.TextBox97.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.100099563598633), Telerik.Reporting.Drawing.Unit.Cm(0.5376405119895935))
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.875944137573242), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.TextBox97.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox97.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox97.Value = "= Fields.DataNascimento"
        ' 
        ' TextBox98
        ' 
        Me.TextBox98.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.911358833312988), Telerik.Reporting.Drawing.Unit.Cm(1.0376417636871338))
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.110522747039795), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048))
        Me.TextBox98.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox98.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox98.Value = "= Fields.NISS"
        ' 
        ' TextBox99
        ' 
        Me.TextBox99.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.92166519165039), Telerik.Reporting.Drawing.Unit.Cm(1.0376417636871338))
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.056668519973755), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048))
        Me.TextBox99.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox99.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox99.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox99.Value = "= Fields.NIF"
        ' 
        ' TextBox100
        ' 
        Me.TextBox100.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5001001358032227), Telerik.Reporting.Drawing.Unit.Cm(1.5374383926391602))
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.454279899597168), Telerik.Reporting.Drawing.Unit.Cm(0.4002016484737396))
        Me.TextBox100.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox100.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.Value = "= Fields.Naturalidade"
        ' 
        ' TextBox101
        ' 
        TextBox101.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4001002311706543), Telerik.Reporting.Drawing.Unit.Cm(2.0521528720855713))
        TextBox101.Name = "TextBox101"
        TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.621891021728516), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048))
        TextBox101.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox101.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox101.Value = "= Fields.NomePai"
        ' 
        ' TextBox102
        ' 
        TextBox102.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.CodigoPostal4 + "" - "" + Fields.CodigoPostal3 + "" - "" + Fields.LocalidadeAluno"))
        TextBox102.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7001001834869385), Telerik.Reporting.Drawing.Unit.Cm(3.037639617919922))
        TextBox102.Name = "TextBox102"
        TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.199799060821533), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167))
        TextBox102.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox102.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox102.Value = ""
        ' 
        ' TextBox103
        ' 
        TextBox103.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.911358833312988), Telerik.Reporting.Drawing.Unit.Cm(2.0374410152435303))
        TextBox103.Name = "TextBox103"
        TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.043021202087402), Telerik.Reporting.Drawing.Unit.Cm(0.41471225023269653))
        TextBox103.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox103.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox103.Value = "= Fields.NomeMae"
        ' 
        ' TextBox104
        ' 
        TextBox104.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4144738912582397), Telerik.Reporting.Drawing.Unit.Cm(2.552151918411255))
        TextBox104.Name = "TextBox104"
        TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.539907455444336), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        TextBox104.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox104.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox104.Value = "= Fields.ResidenciaAluno"
        ' 
        ' TextBox105
        ' 
        TextBox105.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.700100898742676), Telerik.Reporting.Drawing.Unit.Cm(3.037639617919922))
        TextBox105.Name = "TextBox105"
        TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.299598217010498), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167))
        TextBox105.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox105.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox105.Value = "= Fields.TelefoneAluno"
        ' 
        ' TextBox106
        ' 
        TextBox106.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.680734634399414), Telerik.Reporting.Drawing.Unit.Cm(3.037639617919922))
        TextBox106.Name = "TextBox106"
        TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.273646354675293), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048))
        TextBox106.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox106.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox106.Value = "= Fields.Email"
        ' 
        ' pnlDadosPessoais
        ' 
        pnlDadosPessoais.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox34, Me.txtFrequentou})
        pnlDadosPessoais.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(3.700000047683716))
        pnlDadosPessoais.Name = "pnlDadosPessoais"
        pnlDadosPessoais.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19), Telerik.Reporting.Drawing.Unit.Cm(0.9999995231628418))
        pnlDadosPessoais.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        ' 
        ' TextBox34
        ' 
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(0))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.899899959564209), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox34.Style.Color = System.Drawing.Color.White
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox34.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "DADOS PESSOAIS EM RELAÇÃO AO ANO ANTERIOR"
        ' 
        ' txtFrequentou
        ' 
        Me.txtFrequentou.CanGrow = False
        Me.txtFrequentou.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194), Telerik.Reporting.Drawing.Unit.Cm(0.5150073170661926))
        Me.txtFrequentou.Name = "txtFrequentou"
        Me.txtFrequentou.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.399999618530273), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.txtFrequentou.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtFrequentou.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFrequentou.Value = ""
        ' 
        ' txt_NumeroAluno
        ' 
        txt_NumeroAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.301779747009277), Telerik.Reporting.Drawing.Unit.Cm(5.249792575836182))
        txt_NumeroAluno.Name = "txt_NumeroAluno"
        txt_NumeroAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3760275840759277), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851))
        txt_NumeroAluno.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        txt_NumeroAluno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txt_NumeroAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        txt_NumeroAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txt_NumeroAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txt_NumeroAluno.Value = " "
        ' 
        ' TextBox4
        ' 
        TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.814696311950684), Telerik.Reporting.Drawing.Unit.Cm(4.80000114440918))
        TextBox4.Name = "TextBox4"
        TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4868831634521484), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        TextBox4.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox4.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox4.Style.Color = System.Drawing.Color.White
        TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox4.Value = "Processo n.º"
        ' 
        ' TextBox3
        ' 
        TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.814696311950684), Telerik.Reporting.Drawing.Unit.Cm(5.249792575836182))
        TextBox3.Name = "TextBox3"
        TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4868831634521484), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851))
        TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox3.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox3.Style.Color = System.Drawing.Color.White
        TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox3.Value = "Número"
        ' 
        ' TextBox2
        ' 
        TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.814696311950684), Telerik.Reporting.Drawing.Unit.Cm(5.699583530426025))
        TextBox2.Name = "TextBox2"
        TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999991178512573), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851))
        TextBox2.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox2.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox2.Style.Color = System.Drawing.Color.White
        TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox2.Value = "Grau"
        ' 
        ' txt_anoEscolar
        ' 
        txt_anoEscolar.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.614895820617676), Telerik.Reporting.Drawing.Unit.Cm(5.699583530426025))
        txt_anoEscolar.Name = "txt_anoEscolar"
        txt_anoEscolar.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7631291151046753), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        txt_anoEscolar.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        txt_anoEscolar.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txt_anoEscolar.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        txt_anoEscolar.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txt_anoEscolar.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txt_anoEscolar.Value = "= Fields.AnoSeguinte"
        ' 
        ' txt_Turma
        ' 
        txt_Turma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.598237991333008), Telerik.Reporting.Drawing.Unit.Cm(5.699583530426025))
        txt_Turma.Name = "txt_Turma"
        txt_Turma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0795692205429077), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        txt_Turma.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        txt_Turma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txt_Turma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        txt_Turma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txt_Turma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txt_Turma.Value = " "
        ' 
        ' TextBox8
        ' 
        TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.59282112121582), Telerik.Reporting.Drawing.Unit.Cm(5.699583530426025))
        TextBox8.Name = "TextBox8"
        TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9998006820678711), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851))
        TextBox8.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox8.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox8.Style.Color = System.Drawing.Color.White
        TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox8.Value = "Turma"
        ' 
        ' txt_numProcesso
        ' 
        txt_numProcesso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.301779747009277), Telerik.Reporting.Drawing.Unit.Cm(4.80000114440918))
        txt_numProcesso.Name = "txt_numProcesso"
        txt_numProcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3760275840759277), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        txt_numProcesso.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        txt_numProcesso.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txt_numProcesso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        txt_numProcesso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txt_numProcesso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txt_numProcesso.Value = "= Fields.NumProcesso"
        ' 
        ' txt_comentariosCabecalho
        ' 
        txt_comentariosCabecalho.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Comentario"))
        txt_comentariosCabecalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(3.5999996662139893))
        txt_comentariosCabecalho.Name = "txt_comentariosCabecalho"
        txt_comentariosCabecalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.799999237060547), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212))
        txt_comentariosCabecalho.Style.Color = System.Drawing.Color.Navy
        txt_comentariosCabecalho.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        txt_comentariosCabecalho.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txt_comentariosCabecalho.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txt_comentariosCabecalho.Value = ""
        ' 
        ' TextBox114
        ' 
        TextBox114.Bindings.Add(New Telerik.Reporting.Binding("Value", "= IIf(Fields.BoletimNoTitulo = true, 'BOLETIM', 'RENOVAÇÃO') + ' DE MATRÍCULA'"))
        TextBox114.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(2.804783344268799))
        TextBox114.Name = "TextBox114"
        TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.976043701171875), Telerik.Reporting.Drawing.Unit.Cm(0.5952169299125671))
        TextBox114.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox114.Style.Color = System.Drawing.Color.White
        TextBox114.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox114.Value = ""
        ' 
        ' TextBox122
        ' 
        TextBox122.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.49365520477295), Telerik.Reporting.Drawing.Unit.Cm(4.800000190734863))
        TextBox122.Name = "TextBox122"
        TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.099998712539673), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197))
        TextBox122.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox122.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox122.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox122.Style.Color = System.Drawing.Color.White
        TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox122.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox122.Value = "= Fields.AnoLectivoSeguinte"
        ' 
        ' Panel2
        ' 
        Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.TextBox12, Me.TextBox13, Me.TextBox10, Me.TextBox16, Me.TextBox17, Me.txt_MoradaAlunoAtualizacao, Me.txt_TelefoneAlunoAtualizacao, Me.TextBox26, Me.TextBox28, TextBox110, TextBox111, TextBox112, TextBox113})
        Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.021767888218164444), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666))
        Panel2.Name = "Panel2"
        Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19), Telerik.Reporting.Drawing.Unit.Cm(2.099900960922241))
        Panel2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        ' 
        ' TextBox7
        ' 
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(4.205438663973382E-09))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.500000953674316), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox7.Style.Color = System.Drawing.Color.White
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "ATUALIZAÇÃO DE DADOS (se houver alteração em relação ao ano anterior)"
        ' 
        ' TextBox12
        ' 
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(0.593024730682373))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.011258602142334), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.TextBox12.Style.Color = System.Drawing.Color.Navy
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "Nome do Encarregado de Educação"
        ' 
        ' TextBox13
        ' 
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.02039909362793), Telerik.Reporting.Drawing.Unit.Cm(0.5930244326591492))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7796001434326172), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.TextBox13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "Parentesco"
        ' 
        ' TextBox10
        ' 
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(1.0930255651474))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142), Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421))
        Me.TextBox10.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.Color = System.Drawing.Color.Navy
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "Morada"
        ' 
        ' TextBox16
        ' 
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.400200366973877), Telerik.Reporting.Drawing.Unit.Cm(1.0930255651474))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997997999191284), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074))
        Me.TextBox16.Style.Color = System.Drawing.Color.Navy
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "Aluno"
        ' 
        ' TextBox17
        ' 
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.400200366973877), Telerik.Reporting.Drawing.Unit.Cm(1.593024730682373))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997996807098389), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074))
        Me.TextBox17.Style.Color = System.Drawing.Color.Navy
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "E. Educ."
        ' 
        ' txt_MoradaAlunoAtualizacao
        ' 
        Me.txt_MoradaAlunoAtualizacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.700200319290161), Telerik.Reporting.Drawing.Unit.Cm(1.0930255651474))
        Me.txt_MoradaAlunoAtualizacao.Name = "txt_MoradaAlunoAtualizacao"
        Me.txt_MoradaAlunoAtualizacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.275741577148438), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048))
        Me.txt_MoradaAlunoAtualizacao.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_MoradaAlunoAtualizacao.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaAlunoAtualizacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txt_MoradaAlunoAtualizacao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_MoradaAlunoAtualizacao.Value = " "
        ' 
        ' txt_TelefoneAlunoAtualizacao
        ' 
        Me.txt_TelefoneAlunoAtualizacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.846659660339355), Telerik.Reporting.Drawing.Unit.Cm(1.0930246114730835))
        Me.txt_TelefoneAlunoAtualizacao.Name = "txt_TelefoneAlunoAtualizacao"
        Me.txt_TelefoneAlunoAtualizacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0533409118652344), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.txt_TelefoneAlunoAtualizacao.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_TelefoneAlunoAtualizacao.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_TelefoneAlunoAtualizacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txt_TelefoneAlunoAtualizacao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_TelefoneAlunoAtualizacao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_TelefoneAlunoAtualizacao.Value = " "
        ' 
        ' TextBox26
        ' 
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.02039909362793), Telerik.Reporting.Drawing.Unit.Cm(1.0930246114730835))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7796000242233276), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.TextBox26.Style.Color = System.Drawing.Color.Navy
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "N.º Telefone"
        ' 
        ' TextBox28
        ' 
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.02039909362793), Telerik.Reporting.Drawing.Unit.Cm(1.5930238962173462))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7796000242233276), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.TextBox28.Style.Color = System.Drawing.Color.Navy
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "N.º Telefone"
        ' 
        ' TextBox110
        ' 
        TextBox110.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.011458396911621), Telerik.Reporting.Drawing.Unit.Cm(0.5930249691009521))
        TextBox110.Name = "TextBox110"
        TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.964483261108398), Telerik.Reporting.Drawing.Unit.Cm(0.40000060200691223))
        TextBox110.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox110.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox110.Value = "= Fields.NomeEE"
        ' 
        ' TextBox111
        ' 
        TextBox111.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.846658706665039), Telerik.Reporting.Drawing.Unit.Cm(0.5930249691009521))
        TextBox111.Name = "TextBox111"
        TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0533432960510254), Telerik.Reporting.Drawing.Unit.Cm(0.40000060200691223))
        TextBox111.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox111.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox111.Value = "= Fields.Parentesco"
        ' 
        ' TextBox112
        ' 
        TextBox112.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.700200080871582), Telerik.Reporting.Drawing.Unit.Cm(1.5930249691009521))
        TextBox112.Name = "TextBox112"
        TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.275740623474121), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074))
        TextBox112.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox112.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox112.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox112.Value = "= Fields.MoradaEE"
        ' 
        ' TextBox113
        ' 
        TextBox113.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.846659660339355), Telerik.Reporting.Drawing.Unit.Cm(1.5930238962173462))
        TextBox113.Name = "TextBox113"
        TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0533440113067627), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167))
        TextBox113.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox113.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox113.Value = "= Fields.TelefoneEE"
        ' 
        ' Shape5
        ' 
        Shape5.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Shape5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(-6.8128105112919E-07))
        Shape5.Name = "Shape5"
        Shape5.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Shape5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999998092651367), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144))
        Shape5.Stretch = True
        Shape5.Style.LineColor = System.Drawing.Color.Silver
        Shape5.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        ' 
        ' TextBox56
        ' 
        TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.334333419799805), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05))
        TextBox56.Name = "TextBox56"
        TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.687432289123535), Telerik.Reporting.Drawing.Unit.Cm(0.4499983787536621))
        TextBox56.Style.Color = System.Drawing.Color.Navy
        TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox56.Value = "Validade Vacinas do Tétano: __/__/____"
        ' 
        ' TextBox90
        ' 
        TextBox90.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.613801956176758), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05))
        TextBox90.Name = "TextBox90"
        TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5997994542121887), Telerik.Reporting.Drawing.Unit.Cm(0.4499994218349457))
        TextBox90.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox90.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox90.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox90.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox90.Value = ""
        ' 
        ' TextBox107
        ' 
        TextBox107.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.213801383972168), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05))
        TextBox107.Name = "TextBox107"
        TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9881330728530884), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104))
        TextBox107.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox107.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox107.Style.Color = System.Drawing.Color.Navy
        TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox107.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox107.Value = "Sim"
        ' 
        ' TextBox108
        ' 
        TextBox108.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.357430458068848), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05))
        TextBox108.Name = "TextBox108"
        TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5997994542121887), Telerik.Reporting.Drawing.Unit.Cm(0.4499994218349457))
        TextBox108.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox108.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox108.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox108.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox108.Value = ""
        ' 
        ' TextBox109
        ' 
        TextBox109.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.957429885864258), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05))
        TextBox109.Name = "TextBox109"
        TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9881330728530884), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104))
        TextBox109.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox109.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox109.Style.Color = System.Drawing.Color.Navy
        TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox109.Value = "Não"
        ' 
        ' TextBox117
        ' 
        TextBox117.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05))
        TextBox117.Name = "TextBox117"
        TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.599498271942139), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874))
        TextBox117.Style.Color = System.Drawing.Color.Navy
        TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox117.Value = "Boletim de Vacinas Atualizado"
        ' 
        ' HtmlTextBox5
        ' 
        HtmlTextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(0.09999819844961166))
        HtmlTextBox5.Name = "HtmlTextBox5"
        HtmlTextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.911296844482422), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645))
        HtmlTextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        HtmlTextBox5.Value = "<span style=""color: #808080""><strong>{Fields.TituloObservacoes}</strong></span> {Fields.Observacoes}"
        ' 
        ' HtmlTextBox6
        ' 
        HtmlTextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224), Telerik.Reporting.Drawing.Unit.Cm(0.20000070333480835))
        HtmlTextBox6.Name = "HtmlTextBox6"
        HtmlTextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6996989250183105), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104))
        HtmlTextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        HtmlTextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        HtmlTextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        HtmlTextBox6.Value = "O(A) Encarregado(a) de Educação:"
        ' 
        ' TextBox67
        ' 
        TextBox67.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224), Telerik.Reporting.Drawing.Unit.Cm(0.650199294090271))
        TextBox67.Name = "TextBox67"
        TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6996989250183105), Telerik.Reporting.Drawing.Unit.Cm(0.4497033655643463))
        TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox67.Value = "Data: __/__/____"
        ' 
        ' PB_Fotografia
        ' 
        PB_Fotografia.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Foto"))
        PB_Fotografia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.929588317871094), Telerik.Reporting.Drawing.Unit.Cm(3.5999999046325684))
        PB_Fotografia.Name = "PB_Fotografia"
        PB_Fotografia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0199999809265137), Telerik.Reporting.Drawing.Unit.Cm(2.75))
        PB_Fotografia.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        ' 
        ' groupHeaderSection6
        ' 
        groupHeaderSection6.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144)
        groupHeaderSection6.Name = "groupHeaderSection6"
        groupHeaderSection6.Style.Visible = False
        ' 
        ' groupHeaderSection7
        ' 
        groupHeaderSection7.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622)
        groupHeaderSection7.Name = "groupHeaderSection7"
        groupHeaderSection7.Style.Visible = False
        ' 
        ' groupFooterSection6
        ' 
        groupFooterSection6.Height = Telerik.Reporting.Drawing.Unit.Cm(0.16857260465621948)
        groupFooterSection6.Name = "groupFooterSection6"
        groupFooterSection6.Style.Visible = False
        ' 
        ' groupFooterSection7
        ' 
        groupFooterSection7.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622)
        groupFooterSection7.Name = "groupFooterSection7"
        groupFooterSection7.Style.Visible = False
        ' 
        ' TextBox24
        ' 
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.866944789886475), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox24.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox24.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.Color = System.Drawing.Color.Navy
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox24.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox24.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10)
        Me.TextBox24.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(10)
        Me.TextBox24.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "Disciplina"
        ' 
        ' TextBox32
        ' 
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3229172229766846), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox32.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox32.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.Color = System.Drawing.Color.Navy
        Me.TextBox32.Style.Font.Bold = True
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox32.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox32.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10)
        Me.TextBox32.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(10)
        Me.TextBox32.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "Grau"
        ' 
        ' TextBox36
        ' 
        TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2002005577087402), Telerik.Reporting.Drawing.Unit.Cm(0.3000010550022125))
        TextBox36.Name = "TextBox36"
        TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.989658355712891), Telerik.Reporting.Drawing.Unit.Cm(0.40000060200691223))
        TextBox36.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox36.Value = "= Fields.Instrumento"
        ' 
        ' groupFooterSection
        ' 
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.399999737739563)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel4, Me.Panel5})
        Me.groupFooterSection.Name = "groupFooterSection"
        ' 
        ' Panel4
        ' 
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.600000381469727), Telerik.Reporting.Drawing.Unit.Cm(-1.892447443196943E-08))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.399798393249512), Telerik.Reporting.Drawing.Unit.Cm(1.3000003099441528))
        Me.Panel4.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.Panel4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        ' 
        ' Panel5
        ' 
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {HtmlTextBox6, Me.Shape7, TextBox67})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(-1.892447443196943E-08))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.399798393249512), Telerik.Reporting.Drawing.Unit.Cm(1.3000003099441528))
        Me.Panel5.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.Panel5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        ' 
        ' Shape7
        ' 
        Me.Shape7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.899699687957764), Telerik.Reporting.Drawing.Unit.Cm(0.49990272521972656))
        Me.Shape7.Name = "Shape7"
        Me.Shape7.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.300000190734863), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144))
        Me.Shape7.Style.LineColor = System.Drawing.Color.Black
        Me.Shape7.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        ' 
        ' groupHeaderSection
        ' 
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(4.699999809265137)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {pnlIdentificacao, pnlDadosPessoais})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        ' 
        ' groupToWhitePage
        ' 
        Me.groupToWhitePage.Height = Telerik.Reporting.Drawing.Unit.Cm(0.1699657142162323)
        Me.groupToWhitePage.Name = "groupToWhitePage"
        Me.groupToWhitePage.Style.Visible = False
        ' 
        ' groupFooterSection1
        ' 
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229164481163025)
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.groupFooterSection1.Style.Visible = False
        ' 
        ' groupHeaderSection1
        ' 
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.1677081137895584)
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        Me.groupHeaderSection1.Style.Visible = False
        ' 
        ' groupFooterSection2
        ' 
        Me.groupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229160010814667)
        Me.groupFooterSection2.Name = "groupFooterSection2"
        Me.groupFooterSection2.Style.Visible = False
        ' 
        ' groupHeaderSection2
        ' 
        Me.groupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(2.2999987602233887)
        Me.groupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Panel2})
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        ' 
        ' groupHeaderSection8
        ' 
        Me.groupHeaderSection8.Height = Telerik.Reporting.Drawing.Unit.Cm(4.099902629852295)
        Me.groupHeaderSection8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox35, Me.Table1, Me.TextBox19, TextBox36, Me.TextBox52, Me.TextBox68, Me.TextBox69, Me.TextBox72, Me.TextBox73, Me.TextBox75, Me.TextBox74})
        Me.groupHeaderSection8.Name = "groupHeaderSection8"
        ' 
        ' TextBox35
        ' 
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(0.9000009298324585))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.189858436584473), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851))
        Me.TextBox35.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox35.Style.Color = System.Drawing.Color.White
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox35.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "DISCIPLINAS"
        ' 
        ' Table1
        ' 
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Disciplinas"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(7.866941452026367)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3229172229766846)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox30)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox33)
        TableGroup1.Name = "tableGroup"
        TableGroup1.ReportItem = Me.TextBox24
        TableGroup2.Name = "tableGroup1"
        TableGroup2.ReportItem = Me.TextBox32
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.DataSource = Nothing
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox30, Me.TextBox33, Me.TextBox24, Me.TextBox32})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(1.5000009536743164))
        Me.Table1.Name = "Table1"
        TableGroup3.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup3.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup3)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.189858436584473), Telerik.Reporting.Drawing.Unit.Cm(1))
        ' 
        ' TextBox30
        ' 
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.866944789886475), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.Color = System.Drawing.Color.Black
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "=Fields.Disciplina"
        ' 
        ' TextBox33
        ' 
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3229172229766846), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.Color = System.Drawing.Color.Black
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "=Fields.Grau"
        ' 
        ' TextBox19
        ' 
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.021767888218164444), Telerik.Reporting.Drawing.Unit.Cm(0.3000010550022125))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.178232192993164), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851))
        Me.TextBox19.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.Color = System.Drawing.Color.Navy
        Me.TextBox19.Style.Font.Bold = True
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox19.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5)
        Me.TextBox19.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox19.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "INSTRUMENTO"
        ' 
        ' groupFooterSection3
        ' 
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.Vocacional", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule1.Style.Visible = False
        Me.groupFooterSection3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.groupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612)
        Me.groupFooterSection3.Name = "groupFooterSection3"
        Me.groupFooterSection3.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.groupFooterSection3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        ' 
        ' groupHeaderSection3
        ' 
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= Fields.MudarDeEscola", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule2.Style.Visible = False
        Me.groupHeaderSection3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.groupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.20010070502758026)
        Me.groupHeaderSection3.Name = "groupHeaderSection3"
        Me.groupHeaderSection3.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.groupHeaderSection3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        ' 
        ' TextBox52
        ' 
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.021768158301711082), Telerik.Reporting.Drawing.Unit.Cm(2.8000011444091797))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.099899291992188), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851))
        Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox52.Style.Color = System.Drawing.Color.White
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox52.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "ESCOLA DO ENSINO REGULAR"
        ' 
        ' TextBox68
        ' 
        Me.TextBox68.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.01249223854392767), Telerik.Reporting.Drawing.Unit.Cm(3.39979887008667))
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998997688293457), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167))
        Me.TextBox68.Style.Color = System.Drawing.Color.Navy
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.Value = "Escola:"
        ' 
        ' TextBox69
        ' 
        Me.TextBox69.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2123931646347046), Telerik.Reporting.Drawing.Unit.Cm(3.399803400039673))
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.3935546875), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048))
        Me.TextBox69.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox69.Value = "= Fields.escolaRegular"
        ' 
        ' TextBox72
        ' 
        Me.TextBox72.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.880542755126953), Telerik.Reporting.Drawing.Unit.Cm(3.39979887008667))
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9112508296966553), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167))
        Me.TextBox72.Style.Color = System.Drawing.Color.Navy
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox72.Value = "Ano de Escolaridade:"
        ' 
        ' TextBox73
        ' 
        Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.791993141174316), Telerik.Reporting.Drawing.Unit.Cm(3.39979887008667))
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7203004360198975), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048))
        Me.TextBox73.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox73.Value = "=Fields.AnoRegular"
        ' 
        ' TextBox75
        ' 
        Me.TextBox75.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.642616271972656), Telerik.Reporting.Drawing.Unit.Cm(3.399803400039673))
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2439156770706177), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167))
        Me.TextBox75.Style.Color = System.Drawing.Color.Navy
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox75.Value = "Turma:"
        ' 
        ' TextBox74
        ' 
        Me.TextBox74.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.89715003967285), Telerik.Reporting.Drawing.Unit.Cm(3.399803400039673))
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0647310018539429), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048))
        Me.TextBox74.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox74.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox74.Value = "= Fields.TurmaRegular"
        ' 
        ' groupFooterSection4
        ' 
        Me.groupFooterSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131)
        Me.groupFooterSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {HtmlTextBox5})
        Me.groupFooterSection4.Name = "groupFooterSection4"
        Me.groupFooterSection4.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.groupFooterSection4.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.groupFooterSection4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.groupFooterSection4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        ' 
        ' groupHeaderSection4
        ' 
        Me.groupHeaderSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229161500930786)
        Me.groupHeaderSection4.Name = "groupHeaderSection4"
        Me.groupHeaderSection4.Style.Visible = False
        ' 
        ' groupFooterSection5
        ' 
        Me.groupFooterSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634)
        Me.groupFooterSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox117, TextBox90, TextBox107, TextBox108, TextBox109, TextBox56})
        Me.groupFooterSection5.Name = "groupFooterSection5"
        ' 
        ' groupHeaderSection5
        ' 
        Me.groupHeaderSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(0.1322917491197586)
        Me.groupHeaderSection5.Name = "groupHeaderSection5"
        Me.groupHeaderSection5.Style.Visible = False
        ' 
        ' TextBox60
        ' 
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Mm(1.000003457069397))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6782326698303223), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851))
        Me.TextBox60.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox60.Style.Color = System.Drawing.Color.White
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox60.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5)
        Me.TextBox60.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "OUTROS DADOS"
        ' 
        ' pageHeaderSection1
        ' 
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.5)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {txt_NumeroAluno, TextBox4, TextBox3, TextBox2, txt_anoEscolar, txt_Turma, TextBox8, txt_numProcesso, Me.pbLogoCentral, Me.TextBox1, txt_comentariosCabecalho, Me.txtNomeEscola, TextBox114, TextBox122, PB_Fotografia})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        ' 
        ' pbLogoCentral
        ' 
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.699999809265137), Telerik.Reporting.Drawing.Unit.Cm(0.22542470693588257))
        Me.pbLogoCentral.MimeType = ""
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.000003814697266), Telerik.Reporting.Drawing.Unit.Mm(16))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbLogoCentral.Value = ""
        ' 
        ' TextBox1
        ' 
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(2.6722915172576904))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.97833251953125), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144))
        Me.TextBox1.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Value = " "
        ' 
        ' txtNomeEscola
        ' 
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.021767619997262955), Telerik.Reporting.Drawing.Unit.Cm(1.8256248235702515))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.94208335876465), Telerik.Reporting.Drawing.Unit.Cm(0.7124002575874329))
        Me.txtNomeEscola.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.txtNomeEscola.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeEscola.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        ' 
        ' detail
        ' 
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7000002861022949)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox60})
        Me.detail.Name = "detail"
        ' 
        ' pageFooterSection1
        ' 
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Shape5, Me.txtMoradaEscola, Me.txtIDRelatorio, Me.txtEmailEscola, Me.txtFaxEscola, Me.txtTelfEscola, Me.txt_Impressao, Me.TextBox22})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        ' 
        ' txtMoradaEscola
        ' 
        Me.txtMoradaEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtMoradaEscola.CanShrink = True
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.000200271606445), Telerik.Reporting.Drawing.Unit.Cm(0.21166665852069855))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.02136516571045), Telerik.Reporting.Drawing.Unit.Cm(0.8001973628997803))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtMoradaEscola.TextWrap = False
        Me.txtMoradaEscola.Value = ""
        ' 
        ' txtIDRelatorio
        ' 
        Me.txtIDRelatorio.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtIDRelatorio.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Id"))
        Me.txtIDRelatorio.CanShrink = True
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(0.21166615188121796))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Bold = False
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.TextWrap = False
        Me.txtIDRelatorio.Value = ""
        ' 
        ' txtEmailEscola
        ' 
        Me.txtEmailEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.936151504516602), Telerik.Reporting.Drawing.Unit.Cm(1.0120606422424316))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.042083740234375), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10)
        Me.txtEmailEscola.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.TextWrap = False
        Me.txtEmailEscola.Value = ""
        ' 
        ' txtFaxEscola
        ' 
        Me.txtFaxEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.036566734313965), Telerik.Reporting.Drawing.Unit.Cm(0.6118636727333069))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.941767454147339), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10)
        Me.txtFaxEscola.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.TextWrap = False
        Me.txtFaxEscola.Value = ""
        ' 
        ' txtTelfEscola
        ' 
        Me.txtTelfEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtTelfEscola.CanShrink = True
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.036249160766602), Telerik.Reporting.Drawing.Unit.Cm(0.21166600286960602))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9420835971832275), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10)
        Me.txtTelfEscola.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.TextWrap = False
        Me.txtTelfEscola.Value = ""
        ' 
        ' txt_Impressao
        ' 
        Me.txt_Impressao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.011257926002144814), Telerik.Reporting.Drawing.Unit.Cm(1.012061357498169))
        Me.txt_Impressao.Name = "txt_Impressao"
        Me.txt_Impressao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9997998476028442), Telerik.Reporting.Drawing.Unit.Cm(0.3999987244606018))
        Me.txt_Impressao.Style.Color = System.Drawing.Color.Gray
        Me.txt_Impressao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txt_Impressao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Impressao.Value = "Impresso em:"
        ' 
        ' TextBox22
        ' 
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0112578868865967), Telerik.Reporting.Drawing.Unit.Cm(1.012061357498169))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.000000476837158), Telerik.Reporting.Drawing.Unit.Cm(0.39999815821647644))
        Me.TextBox22.Style.Color = System.Drawing.Color.Gray
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "= Now()"
        ' 
        ' TextBox123
        ' 
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0902082920074463), Telerik.Reporting.Drawing.Unit.Cm(0.3997996747493744))
        ' 
        ' ObjectDataSource1
        ' 
        Me.ObjectDataSource1.DataSource = GetType(AE017AR.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        ' 
        ' AE017AR
        ' 
        Me.DataSource = Me.ObjectDataSource1
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Group1.Name = "group"
        Group2.GroupFooter = Me.groupToWhitePage
        Group2.GroupHeader = groupHeaderSection6
        Group2.Name = "group6"
        Group3.GroupFooter = Me.groupFooterSection1
        Group3.GroupHeader = Me.groupHeaderSection1
        Group3.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Group3.Name = "group1"
        Group4.GroupFooter = Me.groupFooterSection2
        Group4.GroupHeader = Me.groupHeaderSection2
        Group4.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Group4.Name = "group2"
        Group5.GroupFooter = groupFooterSection7
        Group5.GroupHeader = Me.groupHeaderSection8
        Group5.Name = "group8"
        Group6.GroupFooter = Me.groupFooterSection3
        Group6.GroupHeader = Me.groupHeaderSection3
        Group6.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Group6.Name = "group3"
        Group7.GroupFooter = Me.groupFooterSection4
        Group7.GroupHeader = Me.groupHeaderSection4
        Group7.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Group7.Name = "group4"
        Group8.GroupFooter = Me.groupFooterSection5
        Group8.GroupHeader = Me.groupHeaderSection5
        Group8.Name = "group5"
        Group9.GroupFooter = groupFooterSection6
        Group9.GroupHeader = groupHeaderSection7
        Group9.Name = "group7"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2, Group3, Group4, Group5, Group6, Group7, Group8, Group9})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, groupHeaderSection6, Me.groupToWhitePage, Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection2, Me.groupFooterSection2, Me.groupHeaderSection8, groupFooterSection7, Me.groupHeaderSection3, Me.groupFooterSection3, Me.groupHeaderSection4, Me.groupFooterSection4, Me.groupHeaderSection5, Me.groupFooterSection5, groupHeaderSection7, groupFooterSection6, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "BoletimRenovacaoMatricula"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(0))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
End Namespace
