Namespace Relatorios.Alunos
Partial Class EB017M
    Inherits Telerik.Reporting.Report

#Region "Component Designer generated code"

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule3, FormattingRule4, FormattingRule5, FormattingRule6, FormattingRule7, FormattingRule8, FormattingRule9 As Telerik.Reporting.Drawing.FormattingRule
        Dim Group1, Group10, Group11, Group12, Group2, Group3, Group4, Group5, Group6, Group7, Group8, Group9 As Telerik.Reporting.Group
        Dim groupFooterSection6, groupFooterSection7 As Telerik.Reporting.GroupFooterSection
        Dim groupHeaderSection6, groupHeaderSection7 As Telerik.Reporting.GroupHeaderSection
        Dim htmlLEII, HtmlTextBox1, HtmlTextBox5, HtmlTextBox6, HtmlTextBox7 As Telerik.Reporting.HtmlTextBox
        Dim InstanceReportSource1 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        FormattingRule3 = New Telerik.Reporting.Drawing.FormattingRule()
        Dim InstanceReportSource2 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        FormattingRule4 = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule5 = New Telerik.Reporting.Drawing.FormattingRule()
        Dim InstanceReportSource3 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        FormattingRule6 = New Telerik.Reporting.Drawing.FormattingRule()
        Dim InstanceReportSource4 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        FormattingRule7 = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule8 = New Telerik.Reporting.Drawing.FormattingRule()
        Dim InstanceReportSource5 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        FormattingRule9 = New Telerik.Reporting.Drawing.FormattingRule()
        Dim InstanceReportSource6 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Group1 = New Telerik.Reporting.Group()
        Group2 = New Telerik.Reporting.Group()
        Group3 = New Telerik.Reporting.Group()
        Group4 = New Telerik.Reporting.Group()
        Group5 = New Telerik.Reporting.Group()
        Group6 = New Telerik.Reporting.Group()
        Group7 = New Telerik.Reporting.Group()
        Group8 = New Telerik.Reporting.Group()
        Group9 = New Telerik.Reporting.Group()
        Group10 = New Telerik.Reporting.Group()
        Group11 = New Telerik.Reporting.Group()
        Group12 = New Telerik.Reporting.Group()
        Dim Panel2, Panel3, pnlDadosPessoais, pnlIdentificacao As Telerik.Reporting.Panel
        Dim Shape5 As Telerik.Reporting.Shape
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
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox131 = New Telerik.Reporting.TextBox()
        Me.txtFrequentou = New Telerik.Reporting.HtmlTextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.txt_MoradaAlunoAtualizacao = New Telerik.Reporting.TextBox()
        Me.txt_TelefoneAlunoAtualizacao = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.Shape6 = New Telerik.Reporting.Shape()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.Shape7 = New Telerik.Reporting.Shape()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.groupToWhitePage = New Telerik.Reporting.GroupFooterSection()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection9 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection10 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.SubReportQuestionario = New Telerik.Reporting.SubReport()
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupHeaderSection8 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.subReportDisciplinaFacultativa = New Telerik.Reporting.SubReport()
        Me.groupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.subReportMudancaEscola = New Telerik.Reporting.SubReport()
        Me.groupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.subEnsinoArticulado = New Telerik.Reporting.SubReport()
        Me.groupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection5 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection5 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.CheckBox1 = New Telerik.Reporting.CheckBox()
        Me.CheckBox2 = New Telerik.Reporting.CheckBox()
        Me.CheckBox3 = New Telerik.Reporting.CheckBox()
        Me.CheckBox4 = New Telerik.Reporting.CheckBox()
        Me.groupFooterSection10 = New Telerik.Reporting.GroupFooterSection()
        Me.SubBoletimVacinas = New Telerik.Reporting.SubReport()
        Me.groupHeaderSection11 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection8 = New Telerik.Reporting.GroupFooterSection()
        Me.SubReportAutorizacaoSaidaDaEscola = New Telerik.Reporting.SubReport()
        Me.groupHeaderSection9 = New Telerik.Reporting.GroupHeaderSection()
        Me.PB_Fotografia = New Telerik.Reporting.PictureBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txt_Impressao = New Telerik.Reporting.TextBox()
        Me.txtData = New Telerik.Reporting.TextBox()
        Me.TextBox123 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        pnlIdentificacao = New Telerik.Reporting.Panel()
        Dim TextBox1, TextBox10, TextBox101, TextBox102, TextBox103, TextBox104, TextBox105, TextBox106, TextBox11, TextBox110, TextBox111, TextBox112, TextBox113, TextBox114, TextBox120, TextBox121, TextBox122, TextBox129, TextBox130, TextBox132, TextBox133, TextBox134, TextBox135, TextBox185, TextBox186, TextBox187, TextBox188, TextBox189, TextBox190, TextBox191, TextBox192, TextBox193, TextBox194, TextBox195, TextBox196, TextBox2, TextBox20, TextBox21, TextBox24, TextBox25, TextBox27, TextBox3, TextBox36, TextBox4 As Telerik.Reporting.TextBox
        Dim TextBox5 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox6 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        TextBox11 = New Telerik.Reporting.TextBox()
        TextBox20 = New Telerik.Reporting.TextBox()
        TextBox21 = New Telerik.Reporting.TextBox()
        TextBox25 = New Telerik.Reporting.TextBox()
        TextBox27 = New Telerik.Reporting.TextBox()
        TextBox101 = New Telerik.Reporting.TextBox()
        TextBox102 = New Telerik.Reporting.TextBox()
        TextBox103 = New Telerik.Reporting.TextBox()
        TextBox104 = New Telerik.Reporting.TextBox()
        TextBox105 = New Telerik.Reporting.TextBox()
        TextBox106 = New Telerik.Reporting.TextBox()
        pnlDadosPessoais = New Telerik.Reporting.Panel()
        htmlLEII = New Telerik.Reporting.HtmlTextBox()
        Dim TextBox64, TextBox67, TextBox8, txt_anoEscolar, txt_comentariosCabecalho As Telerik.Reporting.TextBox
        Dim txt_NumeroAluno As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        TextBox4 = New Telerik.Reporting.TextBox()
        TextBox3 = New Telerik.Reporting.TextBox()
        TextBox2 = New Telerik.Reporting.TextBox()
        txt_anoEscolar = New Telerik.Reporting.TextBox()
        Dim txt_numProcesso As Telerik.Reporting.TextBox
        Dim txt_Turma As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        TextBox8 = New Telerik.Reporting.TextBox()
        txt_numProcesso = New Telerik.Reporting.TextBox()
        txt_comentariosCabecalho = New Telerik.Reporting.TextBox()
        TextBox114 = New Telerik.Reporting.TextBox()
        TextBox122 = New Telerik.Reporting.TextBox()
        Panel3 = New Telerik.Reporting.Panel()
        TextBox129 = New Telerik.Reporting.TextBox()
        Panel2 = New Telerik.Reporting.Panel()
        TextBox110 = New Telerik.Reporting.TextBox()
        TextBox111 = New Telerik.Reporting.TextBox()
        TextBox112 = New Telerik.Reporting.TextBox()
        TextBox113 = New Telerik.Reporting.TextBox()
        TextBox24 = New Telerik.Reporting.TextBox()
        TextBox36 = New Telerik.Reporting.TextBox()
        Shape5 = New Telerik.Reporting.Shape()
        TextBox120 = New Telerik.Reporting.TextBox()
        TextBox121 = New Telerik.Reporting.TextBox()
        TextBox130 = New Telerik.Reporting.TextBox()
        TextBox132 = New Telerik.Reporting.TextBox()
        TextBox133 = New Telerik.Reporting.TextBox()
        TextBox134 = New Telerik.Reporting.TextBox()
        TextBox135 = New Telerik.Reporting.TextBox()
        HtmlTextBox7 = New Telerik.Reporting.HtmlTextBox()
        TextBox64 = New Telerik.Reporting.TextBox()
        HtmlTextBox6 = New Telerik.Reporting.HtmlTextBox()
        TextBox67 = New Telerik.Reporting.TextBox()
        groupHeaderSection6 = New Telerik.Reporting.GroupHeaderSection()
        groupHeaderSection7 = New Telerik.Reporting.GroupHeaderSection()
        groupFooterSection6 = New Telerik.Reporting.GroupFooterSection()
        groupFooterSection7 = New Telerik.Reporting.GroupFooterSection()
        HtmlTextBox5 = New Telerik.Reporting.HtmlTextBox()
        HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        TextBox1 = New Telerik.Reporting.TextBox()
        TextBox10 = New Telerik.Reporting.TextBox()
        TextBox196 = New Telerik.Reporting.TextBox()
        TextBox195 = New Telerik.Reporting.TextBox()
        TextBox194 = New Telerik.Reporting.TextBox()
        TextBox193 = New Telerik.Reporting.TextBox()
        TextBox192 = New Telerik.Reporting.TextBox()
        TextBox191 = New Telerik.Reporting.TextBox()
        TextBox190 = New Telerik.Reporting.TextBox()
        TextBox189 = New Telerik.Reporting.TextBox()
        TextBox188 = New Telerik.Reporting.TextBox()
        TextBox187 = New Telerik.Reporting.TextBox()
        TextBox186 = New Telerik.Reporting.TextBox()
        TextBox185 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pnlIdentificacao
        '
        pnlIdentificacao.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox5, TextBox6, Me.TextBox9, TextBox11, Me.TextBox14, Me.TextBox15, Me.TextBox18, TextBox20, TextBox21, Me.TextBox23, TextBox25, TextBox27, Me.TextBox29, Me.TextBox31, Me.TextBox91, Me.TextBox94, Me.TextBox96, Me.TextBox97, Me.TextBox98, Me.TextBox99, Me.TextBox100, TextBox101, TextBox102, TextBox103, TextBox104, TextBox105, TextBox106})
        pnlIdentificacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        pnlIdentificacao.Name = "pnlIdentificacao"
        pnlIdentificacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99989891052246R), Telerik.Reporting.Drawing.Unit.Cm(3.5931267738342285R))
        '
        'TextBox5
        '
        TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        TextBox5.Name = "TextBox5"
        TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.599899768829346R), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851R))
        TextBox5.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox5.Style.Color = System.Drawing.Color.White
        TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox5.Value = "IDENTIFICAÇÃO DO ALUNO"
        '
        'TextBox6
        '
        TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5376402139663696R))
        TextBox6.Name = "TextBox6"
        TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8998998403549194R), Telerik.Reporting.Drawing.Unit.Cm(0.41451334953308105R))
        TextBox6.Style.Color = System.Drawing.Color.Navy
        TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox6.Value = "Nome"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5400000214576721R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox9.Style.Color = System.Drawing.Color.Navy
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Value = "Data nascimento"
        '
        'TextBox11
        '
        TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.021566936746239662R), Telerik.Reporting.Drawing.Unit.Cm(1.0376406908035278R))
        TextBox11.Name = "TextBox11"
        TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.178333044052124R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        TextBox11.Style.Color = System.Drawing.Color.Navy
        TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox11.Value = "Nº doc."
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.011358261108398R), Telerik.Reporting.Drawing.Unit.Cm(1.0376410484313965R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9997999668121338R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox14.Style.Color = System.Drawing.Color.Navy
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "Data validade"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.022191047668457R), Telerik.Reporting.Drawing.Unit.Cm(1.0376410484313965R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8889658451080322R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox15.Style.Color = System.Drawing.Color.Navy
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "NISS"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.02208137512207R), Telerik.Reporting.Drawing.Unit.Cm(1.0376410484313965R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8889658451080322R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox18.Style.Color = System.Drawing.Color.Navy
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "NIF"
        '
        'TextBox20
        '
        TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00947508867830038R), Telerik.Reporting.Drawing.Unit.Cm(1.5376410484313965R))
        TextBox20.Name = "TextBox20"
        TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.490424871444702R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        TextBox20.Style.Color = System.Drawing.Color.Navy
        TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox20.Value = "Freguesia de residência"
        '
        'TextBox21
        '
        TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.0521531105041504R))
        TextBox21.Name = "TextBox21"
        TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999000787734985R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        TextBox21.Style.Color = System.Drawing.Color.Navy
        TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox21.Value = "Filho de"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.022191047668457R), Telerik.Reporting.Drawing.Unit.Cm(2.037640333175659R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8889658451080322R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox23.Style.Color = System.Drawing.Color.Navy
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "e de"
        '
        'TextBox25
        '
        TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0093052793536117E-07R), Telerik.Reporting.Drawing.Unit.Cm(2.552152156829834R))
        TextBox25.Name = "TextBox25"
        TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999000787734985R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        TextBox25.Style.Color = System.Drawing.Color.Navy
        TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox25.Value = "Morada"
        '
        'TextBox27
        '
        TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.037640333175659R))
        TextBox27.Name = "TextBox27"
        TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6998997926712036R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        TextBox27.Style.Color = System.Drawing.Color.Navy
        TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox27.Value = "Cód. postal"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(3.0376415252685547R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6999001502990723R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox29.Style.Color = System.Drawing.Color.Navy
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "Contacto telefónico"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.999899864196777R), Telerik.Reporting.Drawing.Unit.Cm(3.0376415252685547R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6806352138519287R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox31.Style.Color = System.Drawing.Color.Navy
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "Email"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.90010005235672R), Telerik.Reporting.Drawing.Unit.Cm(0.5376405119895935R))
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox91.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox91.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "= Fields.NomeAluno"
        '
        'TextBox94
        '
        Me.TextBox94.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R), Telerik.Reporting.Drawing.Unit.Cm(1.0376417636871338R))
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8111584186553955R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox94.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.Value = "= Fields.NumBI"
        '
        'TextBox96
        '
        Me.TextBox96.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.011358737945557R), Telerik.Reporting.Drawing.Unit.Cm(1.0376417636871338R))
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.010632038116455R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox96.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox96.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox96.Value = "= Fields.DataValidade"
        '
        'TextBox97
        '
        Me.TextBox97.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.100099563598633R), Telerik.Reporting.Drawing.Unit.Cm(0.5376405119895935R))
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.875944137573242R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox97.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox97.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox97.Value = "= Fields.DataNascimento"
        '
        'TextBox98
        '
        Me.TextBox98.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.911358833312988R), Telerik.Reporting.Drawing.Unit.Cm(1.0376417636871338R))
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.110522747039795R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox98.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox98.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox98.Value = "= Fields.NISS"
        '
        'TextBox99
        '
        Me.TextBox99.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.92166519165039R), Telerik.Reporting.Drawing.Unit.Cm(1.0376417636871338R))
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.056668519973755R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox99.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox99.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox99.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox99.Value = "= Fields.NIF"
        '
        'TextBox100
        '
        Me.TextBox100.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5001001358032227R), Telerik.Reporting.Drawing.Unit.Cm(1.5374383926391602R))
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.454279899597168R), Telerik.Reporting.Drawing.Unit.Cm(0.4002016484737396R))
        Me.TextBox100.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox100.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.Value = "= Fields.Naturalidade"
        '
        'TextBox101
        '
        TextBox101.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4001002311706543R), Telerik.Reporting.Drawing.Unit.Cm(2.0521528720855713R))
        TextBox101.Name = "TextBox101"
        TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.621891021728516R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        TextBox101.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox101.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox101.Value = "= Fields.NomePai"
        '
        'TextBox102
        '
        TextBox102.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.CodigoPostal4 + "" - "" + Fields.CodigoPostal3 + "" - "" + Fields.LocalidadeAluno"))
        TextBox102.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7001001834869385R), Telerik.Reporting.Drawing.Unit.Cm(3.037639617919922R))
        TextBox102.Name = "TextBox102"
        TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.199900150299072R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        TextBox102.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox102.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox102.Value = ""
        '
        'TextBox103
        '
        TextBox103.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.911358833312988R), Telerik.Reporting.Drawing.Unit.Cm(2.0374410152435303R))
        TextBox103.Name = "TextBox103"
        TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.043021202087402R), Telerik.Reporting.Drawing.Unit.Cm(0.41471225023269653R))
        TextBox103.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox103.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox103.Value = "= Fields.NomeMae"
        '
        'TextBox104
        '
        TextBox104.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4144738912582397R), Telerik.Reporting.Drawing.Unit.Cm(2.552151918411255R))
        TextBox104.Name = "TextBox104"
        TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.539907455444336R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        TextBox104.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox104.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox104.Value = "= Fields.ResidenciaAluno"
        '
        'TextBox105
        '
        TextBox105.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.700100898742676R), Telerik.Reporting.Drawing.Unit.Cm(3.037639617919922R))
        TextBox105.Name = "TextBox105"
        TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.299598217010498R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        TextBox105.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox105.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox105.Value = "= Fields.ContactoTelefonicoAluno"
        '
        'TextBox106
        '
        TextBox106.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.680734634399414R), Telerik.Reporting.Drawing.Unit.Cm(3.037639617919922R))
        TextBox106.Name = "TextBox106"
        TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.273646354675293R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        TextBox106.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox106.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox106.Value = "= Fields.Email"
        '
        'pnlDadosPessoais
        '
        pnlDadosPessoais.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox34, Me.TextBox33, Me.TextBox131, Me.txtFrequentou})
        pnlDadosPessoais.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        pnlDadosPessoais.Name = "pnlDadosPessoais"
        pnlDadosPessoais.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.9999995231628418R))
        pnlDadosPessoais.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox34
        '
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.899899959564209R), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851R))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox34.Style.Color = System.Drawing.Color.White
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox34.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "SITUAÇÃO DA ÚLTIMA MATRÍCULA"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.5150073170661926R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7935529351234436R), Telerik.Reporting.Drawing.Unit.Cm(0.39979955554008484R))
        Me.TextBox33.Style.Color = System.Drawing.Color.Navy
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "NEE"
        '
        'TextBox131
        '
        Me.TextBox131.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.49375343322754R), Telerik.Reporting.Drawing.Unit.Cm(0.5150070190429688R))
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9261487722396851R), Telerik.Reporting.Drawing.Unit.Cm(0.39979955554008484R))
        Me.TextBox131.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox131.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox131.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox131.Style.Font.Strikeout = False
        Me.TextBox131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox131.Value = "= IIf(Fields.NEE = True, ""X"", """")"
        '
        'txtFrequentou
        '
        Me.txtFrequentou.CanGrow = False
        Me.txtFrequentou.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194R), Telerik.Reporting.Drawing.Unit.Cm(0.5150073170661926R))
        Me.txtFrequentou.Name = "txtFrequentou"
        Me.txtFrequentou.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtFrequentou.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFrequentou.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFrequentou.Value = ""
        '
        'htmlLEII
        '
        htmlLEII.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        htmlLEII.Name = "htmlLEII"
        htmlLEII.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.499799907207489R))
        htmlLEII.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        htmlLEII.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        htmlLEII.Value = "Língua Estrangeira II - <strong>{Fields.LEII}</strong>"
        '
        'txt_NumeroAluno
        '
        txt_NumeroAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.301779747009277R), Telerik.Reporting.Drawing.Unit.Cm(5.0R))
        txt_NumeroAluno.Name = "txt_NumeroAluno"
        txt_NumeroAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3760275840759277R), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851R))
        txt_NumeroAluno.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        txt_NumeroAluno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txt_NumeroAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        txt_NumeroAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txt_NumeroAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txt_NumeroAluno.Value = " "
        '
        'TextBox4
        '
        TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.814696311950684R), Telerik.Reporting.Drawing.Unit.Cm(4.084722518920898R))
        TextBox4.Name = "TextBox4"
        TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4868831634521484R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        TextBox4.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox4.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox4.Style.Color = System.Drawing.Color.White
        TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox4.Value = "Processo n.º"
        '
        'TextBox3
        '
        TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.814696311950684R), Telerik.Reporting.Drawing.Unit.Cm(5.0R))
        TextBox3.Name = "TextBox3"
        TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4868831634521484R), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851R))
        TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox3.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox3.Style.Color = System.Drawing.Color.White
        TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox3.Value = "Número"
        '
        'TextBox2
        '
        TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.814696311950684R), Telerik.Reporting.Drawing.Unit.Cm(5.449790954589844R))
        TextBox2.Name = "TextBox2"
        TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999991178512573R), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851R))
        TextBox2.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox2.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox2.Style.Color = System.Drawing.Color.White
        TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox2.Value = "Ano"
        '
        'txt_anoEscolar
        '
        txt_anoEscolar.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.614895820617676R), Telerik.Reporting.Drawing.Unit.Cm(5.449790954589844R))
        txt_anoEscolar.Name = "txt_anoEscolar"
        txt_anoEscolar.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7631291151046753R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        txt_anoEscolar.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        txt_anoEscolar.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txt_anoEscolar.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        txt_anoEscolar.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txt_anoEscolar.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txt_anoEscolar.Value = "= Fields.AnoSeguinte"
        '
        'txt_Turma
        '
        txt_Turma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.598237991333008R), Telerik.Reporting.Drawing.Unit.Cm(5.449790954589844R))
        txt_Turma.Name = "txt_Turma"
        txt_Turma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0795692205429077R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        txt_Turma.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        txt_Turma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txt_Turma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        txt_Turma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txt_Turma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txt_Turma.Value = " "
        '
        'TextBox8
        '
        TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.59282112121582R), Telerik.Reporting.Drawing.Unit.Cm(5.449790954589844R))
        TextBox8.Name = "TextBox8"
        TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9998006820678711R), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851R))
        TextBox8.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox8.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox8.Style.Color = System.Drawing.Color.White
        TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox8.Value = "Turma"
        '
        'txt_numProcesso
        '
        txt_numProcesso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.301779747009277R), Telerik.Reporting.Drawing.Unit.Cm(4.084722518920898R))
        txt_numProcesso.Name = "txt_numProcesso"
        txt_numProcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3760275840759277R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        txt_numProcesso.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        txt_numProcesso.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txt_numProcesso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        txt_numProcesso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txt_numProcesso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txt_numProcesso.Value = "= Fields.NumProcesso"
        '
        'txt_comentariosCabecalho
        '
        txt_comentariosCabecalho.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Comentario"))
        txt_comentariosCabecalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.5999996662139893R))
        txt_comentariosCabecalho.Name = "txt_comentariosCabecalho"
        txt_comentariosCabecalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        txt_comentariosCabecalho.Style.Color = System.Drawing.Color.Navy
        txt_comentariosCabecalho.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        txt_comentariosCabecalho.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txt_comentariosCabecalho.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txt_comentariosCabecalho.Value = ""
        '
        'TextBox114
        '
        TextBox114.Bindings.Add(New Telerik.Reporting.Binding("Value", "= IIf(Fields.BoletimNoTitulo = true, 'BOLETIM', 'RENOVAÇÃO') + ' DE MATRÍCULA'"))
        TextBox114.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.804783344268799R))
        TextBox114.Name = "TextBox114"
        TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.976043701171875R), Telerik.Reporting.Drawing.Unit.Cm(0.5952169299125671R))
        TextBox114.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox114.Style.Color = System.Drawing.Color.White
        TextBox114.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox114.Value = ""
        '
        'TextBox122
        '
        TextBox122.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.491875648498535R), Telerik.Reporting.Drawing.Unit.Cm(4.084720611572266R))
        TextBox122.Name = "TextBox122"
        TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.099998712539673R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        TextBox122.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox122.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox122.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox122.Style.Color = System.Drawing.Color.White
        TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox122.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox122.Value = "= Fields.AnoLectivoSeguinte"
        '
        'Panel3
        '
        Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox19, TextBox129})
        Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00019863128545694053R))
        Panel3.Name = "Panel3"
        Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99989891052246R), Telerik.Reporting.Drawing.Unit.Cm(0.7998009920120239R))
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.18577677011489868R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox19.Style.Color = System.Drawing.Color.Navy
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "Oferta de Escola:"
        '
        'TextBox129
        '
        TextBox129.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.18577677011489868R))
        TextBox129.Name = "TextBox129"
        TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.47833251953125R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        TextBox129.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox129.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox129.Value = "= Fields.OfertaEscola"
        '
        'Panel2
        '
        Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.TextBox12, Me.TextBox13, Me.TextBox16, Me.TextBox17, Me.txt_MoradaAlunoAtualizacao, Me.txt_TelefoneAlunoAtualizacao, Me.TextBox26, Me.TextBox28, TextBox110, TextBox111, TextBox112, TextBox113, TextBox24, Me.TextBox32, TextBox36, Me.TextBox37})
        Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.021767888218164444R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Panel2.Name = "Panel2"
        Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.903226852416992R), Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R))
        Panel2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.205438663973382E-09R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox7.Style.Color = System.Drawing.Color.White
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "ATUALIZAÇÃO DE DADOS (se houver alteração em relação ao ano anterior)"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(-6.308157995960073E-09R), Telerik.Reporting.Drawing.Unit.Cm(0.593024730682373R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5330264568328857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox12.Style.Color = System.Drawing.Color.Navy
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "Encarregado de Educação"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.8782320022583R), Telerik.Reporting.Drawing.Unit.Cm(0.5999009013175964R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7796001434326172R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "Parentesco"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9873787948654353E-08R), Telerik.Reporting.Drawing.Unit.Cm(2.0998988151550293R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.700000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox16.Style.Color = System.Drawing.Color.Navy
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "Morada do aluno"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(-6.308157995960073E-09R), Telerik.Reporting.Drawing.Unit.Cm(1.0499999523162842R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1547945737838745R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox17.Style.Color = System.Drawing.Color.Navy
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "Morada"
        '
        'txt_MoradaAlunoAtualizacao
        '
        Me.txt_MoradaAlunoAtualizacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.700200319290161R), Telerik.Reporting.Drawing.Unit.Cm(2.0998988151550293R))
        Me.txt_MoradaAlunoAtualizacao.Name = "txt_MoradaAlunoAtualizacao"
        Me.txt_MoradaAlunoAtualizacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.178032875061035R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.txt_MoradaAlunoAtualizacao.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_MoradaAlunoAtualizacao.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaAlunoAtualizacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_MoradaAlunoAtualizacao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_MoradaAlunoAtualizacao.Value = " "
        '
        'txt_TelefoneAlunoAtualizacao
        '
        Me.txt_TelefoneAlunoAtualizacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.678232192993164R), Telerik.Reporting.Drawing.Unit.Cm(2.099898099899292R))
        Me.txt_TelefoneAlunoAtualizacao.Name = "txt_TelefoneAlunoAtualizacao"
        Me.txt_TelefoneAlunoAtualizacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.221768379211426R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txt_TelefoneAlunoAtualizacao.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_TelefoneAlunoAtualizacao.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_TelefoneAlunoAtualizacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_TelefoneAlunoAtualizacao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_TelefoneAlunoAtualizacao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_TelefoneAlunoAtualizacao.Value = " "
        '
        'TextBox26
        '
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.978232383728027R), Telerik.Reporting.Drawing.Unit.Cm(2.099898099899292R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6796000003814697R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox26.Style.Color = System.Drawing.Color.Navy
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "Contacto telefónico"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.978232383728027R), Telerik.Reporting.Drawing.Unit.Cm(1.4998986721038818R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6796000003814697R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox28.Style.Color = System.Drawing.Color.Navy
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "Contacto telefónico"
        '
        'TextBox110
        '
        TextBox110.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.533226490020752R), Telerik.Reporting.Drawing.Unit.Cm(0.5930249691009521R))
        TextBox110.Name = "TextBox110"
        TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.245006561279297R), Telerik.Reporting.Drawing.Unit.Cm(0.40000060200691223R))
        TextBox110.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox110.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox110.Value = "= Fields.NomeEE"
        '
        'TextBox111
        '
        TextBox111.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.678232192993164R), Telerik.Reporting.Drawing.Unit.Cm(0.5999009013175964R))
        TextBox111.Name = "TextBox111"
        TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2000010013580322R), Telerik.Reporting.Drawing.Unit.Cm(0.40000060200691223R))
        TextBox111.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox111.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox111.Value = "= Fields.Parentesco"
        '
        'TextBox112
        '
        TextBox112.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.178231954574585R), Telerik.Reporting.Drawing.Unit.Cm(1.0499999523162842R))
        TextBox112.Name = "TextBox112"
        TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.724994659423828R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        TextBox112.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox112.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox112.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox112.Value = "= Fields.MoradaEE"
        '
        'TextBox113
        '
        TextBox113.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.678232192993164R), Telerik.Reporting.Drawing.Unit.Cm(1.4998986721038818R))
        TextBox113.Name = "TextBox113"
        TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2217705249786377R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        TextBox113.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox113.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox113.Value = "= Fields.ContactoTelefonicoEE"
        '
        'TextBox24
        '
        TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.178231954574585R), Telerik.Reporting.Drawing.Unit.Cm(1.4998986721038818R))
        TextBox24.Name = "TextBox24"
        TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.799999713897705R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        TextBox24.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox24.Value = "= Fields.EmailEE"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(-6.308157995960073E-09R), Telerik.Reporting.Drawing.Unit.Cm(1.4998986721038818R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1547943353652954R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox32.Style.Color = System.Drawing.Color.Navy
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "Email"
        '
        'TextBox36
        '
        TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.77823257446289R), Telerik.Reporting.Drawing.Unit.Cm(1.4998986721038818R))
        TextBox36.Name = "TextBox36"
        TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        TextBox36.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox36.Value = "= Fields.NifEE"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.078231811523438R), Telerik.Reporting.Drawing.Unit.Cm(1.4998986721038818R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6539742946624756R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox37.Style.Color = System.Drawing.Color.Navy
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "NIF"
        '
        'Shape5
        '
        Shape5.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Shape5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0322905033826828R))
        Shape5.Name = "Shape5"
        Shape5.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Shape5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.001739501953125R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Shape5.Stretch = True
        Shape5.Style.LineColor = System.Drawing.Color.Silver
        Shape5.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox120
        '
        TextBox120.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.023612022399902R), Telerik.Reporting.Drawing.Unit.Cm(0.19999909400939941R))
        TextBox120.Name = "TextBox120"
        TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9881330728530884R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        TextBox120.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox120.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox120.Style.Color = System.Drawing.Color.Navy
        TextBox120.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox120.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox120.Value = "Não"
        '
        'TextBox121
        '
        TextBox121.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.383888244628906R), Telerik.Reporting.Drawing.Unit.Cm(0.19999909400939941R))
        TextBox121.Name = "TextBox121"
        TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5997994542121887R), Telerik.Reporting.Drawing.Unit.Cm(0.4499994218349457R))
        TextBox121.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox121.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox121.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox121.Value = ""
        '
        'TextBox130
        '
        TextBox130.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.223610877990723R), Telerik.Reporting.Drawing.Unit.Cm(0.19999909400939941R))
        TextBox130.Name = "TextBox130"
        TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9881330728530884R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        TextBox130.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox130.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox130.Style.Color = System.Drawing.Color.Navy
        TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox130.Value = "Sim"
        '
        'TextBox132
        '
        TextBox132.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.623610496520996R), Telerik.Reporting.Drawing.Unit.Cm(0.19999909400939941R))
        TextBox132.Name = "TextBox132"
        TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5997994542121887R), Telerik.Reporting.Drawing.Unit.Cm(0.4499994218349457R))
        TextBox132.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox132.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox132.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox132.Value = ""
        '
        'TextBox133
        '
        TextBox133.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.966596603393555R), Telerik.Reporting.Drawing.Unit.Cm(0.19999909400939941R))
        TextBox133.Name = "TextBox133"
        TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.944697856903076R), Telerik.Reporting.Drawing.Unit.Cm(0.4500007927417755R))
        TextBox133.Style.BorderColor.Bottom = System.Drawing.Color.Black
        TextBox133.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox133.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox133.Value = " "
        '
        'TextBox134
        '
        TextBox134.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.172846794128418R), Telerik.Reporting.Drawing.Unit.Cm(0.19999909400939941R))
        TextBox134.Name = "TextBox134"
        TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7806360721588135R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        TextBox134.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox134.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox134.Style.Color = System.Drawing.Color.Navy
        TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox134.Value = "Ass:"
        '
        'TextBox135
        '
        TextBox135.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.19999909400939941R))
        TextBox135.Name = "TextBox135"
        TextBox135.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox135.Style.Color = System.Drawing.Color.Navy
        TextBox135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox135.Value = "Atividades de Enriquecimento Curricular"
        '
        'HtmlTextBox7
        '
        HtmlTextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(0.20000070333480835R))
        HtmlTextBox7.Name = "HtmlTextBox7"
        HtmlTextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6996989250183105R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        HtmlTextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        HtmlTextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        HtmlTextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        HtmlTextBox7.Value = "O(A) Diretor(a) de Turma:"
        '
        'TextBox64
        '
        TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(0.650199294090271R))
        TextBox64.Name = "TextBox64"
        TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6996989250183105R), Telerik.Reporting.Drawing.Unit.Cm(0.4497033655643463R))
        TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox64.Value = "Data: __/__/____"
        '
        'HtmlTextBox6
        '
        HtmlTextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(0.20000070333480835R))
        HtmlTextBox6.Name = "HtmlTextBox6"
        HtmlTextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6996989250183105R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        HtmlTextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        HtmlTextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        HtmlTextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        HtmlTextBox6.Value = "O(A) Encarregado(a) de Educação:"
        '
        'TextBox67
        '
        TextBox67.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(0.650199294090271R))
        TextBox67.Name = "TextBox67"
        TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6996989250183105R), Telerik.Reporting.Drawing.Unit.Cm(0.4497033655643463R))
        TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox67.Value = "Data: __/__/____"
        '
        'groupHeaderSection6
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("=Fields.MostraSituacaoUltimaMatricula", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule1.Style.Visible = False
        groupHeaderSection6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        groupHeaderSection6.Height = Telerik.Reporting.Drawing.Unit.Cm(1.1000005006790161R)
        groupHeaderSection6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {pnlDadosPessoais})
        groupHeaderSection6.Name = "groupHeaderSection6"
        groupHeaderSection6.Style.Visible = True
        '
        'groupHeaderSection7
        '
        groupHeaderSection7.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        groupHeaderSection7.Name = "groupHeaderSection7"
        groupHeaderSection7.Style.Visible = False
        '
        'groupFooterSection6
        '
        groupFooterSection6.Height = Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R)
        groupFooterSection6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox60})
        groupFooterSection6.Name = "groupFooterSection6"
        groupFooterSection6.Style.Visible = True
        '
        'TextBox60
        '
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6782326698303223R), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851R))
        Me.TextBox60.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox60.Style.Color = System.Drawing.Color.White
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox60.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox60.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "OUTROS DADOS"
        '
        'groupFooterSection7
        '
        groupFooterSection7.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        groupFooterSection7.Name = "groupFooterSection7"
        groupFooterSection7.Style.Visible = False
        '
        'HtmlTextBox5
        '
        HtmlTextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.09999603778123856R))
        HtmlTextBox5.Name = "HtmlTextBox5"
        HtmlTextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.911296844482422R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        HtmlTextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        HtmlTextBox5.Value = "<span style=""color: #808080""><strong>{Fields.TituloTextoRodape}</strong></span> {Fields.TextoRodape}"
        '
        'HtmlTextBox1
        '
        HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        HtmlTextBox1.Name = "HtmlTextBox1"
        HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.911296844482422R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        HtmlTextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        HtmlTextBox1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        HtmlTextBox1.Value = "<span style=""color: #808080""><strong>{Fields.TituloObservacoes}</strong><strong> </strong></span>{Fields.Observacoes}"
        '
        'TextBox1
        '
        TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.814696311950684R), Telerik.Reporting.Drawing.Unit.Cm(4.551388740539551R))
        TextBox1.Name = "TextBox1"
        TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4868831634521484R), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851R))
        TextBox1.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox1.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox1.Style.Color = System.Drawing.Color.White
        TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox1.Value = "N.º SIGO"
        '
        'TextBox10
        '
        TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.301779747009277R), Telerik.Reporting.Drawing.Unit.Cm(4.551388740539551R))
        TextBox10.Name = "TextBox10"
        TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3760275840759277R), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851R))
        TextBox10.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox10.Value = "=Fields.NRSigo"
        '
        'TextBox196
        '
        TextBox196.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(2.967707872390747R))
        TextBox196.Name = "TextBox196"
        TextBox196.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.378334045410156R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        TextBox196.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox196.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox196.Style.Color = System.Drawing.Color.Navy
        TextBox196.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox196.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox196.Value = ""
        '
        'TextBox195
        '
        TextBox195.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.879166603088379R), Telerik.Reporting.Drawing.Unit.Cm(2.967707872390747R))
        TextBox195.Name = "TextBox195"
        TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7208335399627686R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        TextBox195.Style.Color = System.Drawing.Color.Navy
        TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox195.Value = "Tipo de documento:"
        '
        'TextBox194
        '
        TextBox194.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.873749732971191R), Telerik.Reporting.Drawing.Unit.Cm(2.967707872390747R))
        TextBox194.Name = "TextBox194"
        TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        TextBox194.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox194.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox194.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox194.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox194.Value = ""
        '
        'TextBox193
        '
        TextBox193.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.967707872390747R))
        TextBox193.Name = "TextBox193"
        TextBox193.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox193.Style.Color = System.Drawing.Color.Navy
        TextBox193.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox193.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox193.Value = "Verificação do documento de identificação"
        '
        'TextBox192
        '
        TextBox192.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.2797913551330566R))
        TextBox192.Name = "TextBox192"
        TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.300002098083496R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox192.Style.Color = System.Drawing.Color.Navy
        TextBox192.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox192.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox192.Value = "Verificação dos últimos dados relativos à composição do agregado familiar validado" &
    "s pela Autoridade Tributária"
        '
        'TextBox191
        '
        TextBox191.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.578540802001953R), Telerik.Reporting.Drawing.Unit.Cm(2.267707109451294R))
        TextBox191.Name = "TextBox191"
        TextBox191.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.4499994218349457R))
        TextBox191.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox191.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox191.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox191.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox191.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox191.Value = ""
        '
        'TextBox190
        '
        TextBox190.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.598958015441895R), Telerik.Reporting.Drawing.Unit.Cm(1.5654163360595703R))
        TextBox190.Name = "TextBox190"
        TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5997994542121887R), Telerik.Reporting.Drawing.Unit.Cm(0.4499994218349457R))
        TextBox190.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox190.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox190.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox190.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox190.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox190.Value = ""
        '
        'TextBox189
        '
        TextBox189.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.5654163360595703R))
        TextBox189.Name = "TextBox189"
        TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox189.Style.Color = System.Drawing.Color.Navy
        TextBox189.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox189.Value = "Verificação do subsistema de saúde/seguradora (caso aplicável)"
        '
        'TextBox188
        '
        TextBox188.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0908331871032715R), Telerik.Reporting.Drawing.Unit.Cm(0.8774996995925903R))
        TextBox188.Name = "TextBox188"
        TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5997994542121887R), Telerik.Reporting.Drawing.Unit.Cm(0.4499994218349457R))
        TextBox188.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox188.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox188.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox188.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox188.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox188.Value = ""
        '
        'TextBox187
        '
        TextBox187.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.8774996995925903R))
        TextBox187.Name = "TextBox187"
        TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.799999713897705R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox187.Style.Color = System.Drawing.Color.Navy
        TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox187.Value = "Verificação do Cartão de Utente/Beneficiário (SNS)"
        '
        'TextBox186
        '
        TextBox186.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.16312472522258759R))
        TextBox186.Name = "TextBox186"
        TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox186.Style.Color = System.Drawing.Color.Navy
        TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox186.Value = "Verificação do n.º de identificação da Segurança Social (NISS)"
        '
        'TextBox185
        '
        TextBox185.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.493124961853027R), Telerik.Reporting.Drawing.Unit.Cm(0.16312472522258759R))
        TextBox185.Name = "TextBox185"
        TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5997994542121887R), Telerik.Reporting.Drawing.Unit.Cm(0.4499994218349457R))
        TextBox185.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox185.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox185.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox185.Value = ""
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.6990373134613037R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel4, Me.Panel5})
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.Visible = True
        '
        'Panel4
        '
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {HtmlTextBox7, Me.Shape6, TextBox64})
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.2446017563343048R))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.399798393249512R), Telerik.Reporting.Drawing.Unit.Cm(1.3000003099441528R))
        Me.Panel4.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.Panel4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Shape6
        '
        Me.Shape6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.899699687957764R), Telerik.Reporting.Drawing.Unit.Cm(0.49990272521972656R))
        Me.Shape6.Name = "Shape6"
        Me.Shape6.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape6.Style.LineColor = System.Drawing.Color.Black
        Me.Shape6.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Panel5
        '
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {HtmlTextBox6, Me.Shape7, TextBox67})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.2446017563343048R))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.399798393249512R), Telerik.Reporting.Drawing.Unit.Cm(1.3000003099441528R))
        Me.Panel5.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.Panel5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Shape7
        '
        Me.Shape7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.899699687957764R), Telerik.Reporting.Drawing.Unit.Cm(0.49990272521972656R))
        Me.Shape7.Name = "Shape7"
        Me.Shape7.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape7.Style.LineColor = System.Drawing.Color.Black
        Me.Shape7.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(3.700000524520874R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {pnlIdentificacao})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'groupToWhitePage
        '
        Me.groupToWhitePage.Height = Telerik.Reporting.Drawing.Unit.Cm(0.600962221622467R)
        Me.groupToWhitePage.Name = "groupToWhitePage"
        Me.groupToWhitePage.Style.Visible = False
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5999966859817505R)
        Me.groupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {HtmlTextBox5})
        Me.groupFooterSection1.KeepTogether = True
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.groupFooterSection1.PageBreak = Telerik.Reporting.PageBreak.None
        Me.groupFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.groupFooterSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.groupFooterSection1.Style.Visible = True
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {htmlLEII})
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        Me.groupHeaderSection1.Style.Visible = False
        '
        'groupFooterSection9
        '
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("=Fields.Observacoes is  Null OR Fields.Observacoes like ''", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule2.Style.Visible = False
        Me.groupFooterSection9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.groupFooterSection9.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6000030040740967R)
        Me.groupFooterSection9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {HtmlTextBox1})
        Me.groupFooterSection9.Name = "groupFooterSection9"
        Me.groupFooterSection9.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.groupFooterSection9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.groupFooterSection9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'groupHeaderSection10
        '
        Me.groupHeaderSection10.Height = Telerik.Reporting.Drawing.Unit.Cm(0.199999138712883R)
        Me.groupHeaderSection10.Name = "groupHeaderSection10"
        Me.groupHeaderSection10.Style.Visible = False
        '
        'groupFooterSection2
        '
        Me.groupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.9677073359489441R)
        Me.groupFooterSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubReportQuestionario})
        Me.groupFooterSection2.KeepTogether = False
        Me.groupFooterSection2.Name = "groupFooterSection2"
        Me.groupFooterSection2.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.groupFooterSection2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.groupFooterSection2.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.groupFooterSection2.Style.Visible = False
        '
        'SubReportQuestionario
        '
        Me.SubReportQuestionario.KeepTogether = False
        Me.SubReportQuestionario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3677090108394623R))
        Me.SubReportQuestionario.Name = "SubReportQuestionario"
        InstanceReportSource1.ReportDocument = Nothing
        Me.SubReportQuestionario.ReportSource = InstanceReportSource1
        Me.SubReportQuestionario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5677096843719482R))
        '
        'groupHeaderSection2
        '
        Me.groupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(2.699997901916504R)
        Me.groupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Panel2})
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        '
        'groupHeaderSection8
        '
        FormattingRule3.Filters.Add(New Telerik.Reporting.Filter("= Fields.SuprimeMoral", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule3.Style.Visible = False
        Me.groupHeaderSection8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.groupHeaderSection8.Height = Telerik.Reporting.Drawing.Unit.Cm(1.4000029563903809R)
        Me.groupHeaderSection8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox35, Me.subReportDisciplinaFacultativa})
        Me.groupHeaderSection8.Name = "groupHeaderSection8"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.399899959564209R), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851R))
        Me.TextBox35.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox35.Style.Color = System.Drawing.Color.White
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox35.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "DISCIPLINA DE FREQUÊNCIA FACULTATIVA"
        '
        'subReportDisciplinaFacultativa
        '
        Me.subReportDisciplinaFacultativa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5000028610229492R))
        Me.subReportDisciplinaFacultativa.Name = "subReportDisciplinaFacultativa"
        InstanceReportSource2.ReportDocument = Nothing
        Me.subReportDisciplinaFacultativa.ReportSource = InstanceReportSource2
        Me.subReportDisciplinaFacultativa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.001741409301758R), Telerik.Reporting.Drawing.Unit.Cm(0.8999977111816406R))
        '
        'groupFooterSection3
        '
        FormattingRule4.Filters.Add(New Telerik.Reporting.Filter("= Fields.SuprimeAEC", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule4.Style.Visible = False
        Me.groupFooterSection3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule4})
        Me.groupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8999993205070496R)
        Me.groupFooterSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox135, TextBox121, TextBox130, TextBox132, TextBox133, TextBox134, TextBox120})
        Me.groupFooterSection3.Name = "groupFooterSection3"
        Me.groupFooterSection3.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.groupFooterSection3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'groupHeaderSection3
        '
        FormattingRule5.Filters.Add(New Telerik.Reporting.Filter("= Fields.MudarDeEscola", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule5.Style.Visible = False
        Me.groupHeaderSection3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5})
        Me.groupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5999975204467773R)
        Me.groupHeaderSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox52, Me.subReportMudancaEscola})
        Me.groupHeaderSection3.Name = "groupHeaderSection3"
        Me.groupHeaderSection3.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.groupHeaderSection3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'TextBox52
        '
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.009474819526076317R), Telerik.Reporting.Drawing.Unit.Cm(0.00019916957535315305R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.099899291992188R), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851R))
        Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox52.Style.Color = System.Drawing.Color.White
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox52.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "SE PRETENDER MUDAR DE ESCOLA, INDIQUE QUAL PRETENDE FREQUENTAR, POR ORDEM DE PREF" &
    "ERÊNCIA"
        '
        'subReportMudancaEscola
        '
        Me.subReportMudancaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.49999693036079407R))
        Me.subReportMudancaEscola.Name = "subReportMudancaEscola"
        InstanceReportSource3.ReportDocument = Nothing
        Me.subReportMudancaEscola.ReportSource = InstanceReportSource3
        Me.subReportMudancaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.9999986886978149R))
        '
        'groupFooterSection4
        '
        FormattingRule6.Filters.Add(New Telerik.Reporting.Filter("= Fields.Vocacional", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule6.Style.Visible = False
        Me.groupFooterSection4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule6})
        Me.groupFooterSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7000014185905457R)
        Me.groupFooterSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.subEnsinoArticulado})
        Me.groupFooterSection4.Name = "groupFooterSection4"
        Me.groupFooterSection4.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.groupFooterSection4.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.groupFooterSection4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.groupFooterSection4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'subEnsinoArticulado
        '
        Me.subEnsinoArticulado.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.subEnsinoArticulado.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.subEnsinoArticulado.Name = "subEnsinoArticulado"
        InstanceReportSource4.ReportDocument = Nothing
        Me.subEnsinoArticulado.ReportSource = InstanceReportSource4
        Me.subEnsinoArticulado.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.001741409301758R), Telerik.Reporting.Drawing.Unit.Cm(0.7000014185905457R))
        '
        'groupHeaderSection4
        '
        FormattingRule7.Filters.Add(New Telerik.Reporting.Filter("= Fields.SextoAno", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule7.Filters.Add(New Telerik.Reporting.Filter("= Fields.OitavoAno", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule7.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraLE", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule7.Style.Visible = False
        Me.groupHeaderSection4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule7})
        Me.groupHeaderSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8000004291534424R)
        Me.groupHeaderSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Panel3})
        Me.groupHeaderSection4.Name = "groupHeaderSection4"
        '
        'groupFooterSection5
        '
        Me.groupFooterSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(3.6677093505859375R)
        Me.groupFooterSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox196, TextBox195, TextBox194, TextBox193, TextBox192, TextBox191, TextBox190, TextBox189, TextBox188, TextBox187, TextBox186, TextBox185})
        Me.groupFooterSection5.Name = "groupFooterSection5"
        '
        'groupHeaderSection5
        '
        FormattingRule8.Filters.Add(New Telerik.Reporting.Filter("= Fields.SextoAno", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule8.Style.Visible = False
        Me.groupHeaderSection5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8})
        Me.groupHeaderSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(1.3990367650985718R)
        Me.groupHeaderSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox30, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4})
        Me.groupHeaderSection5.Name = "groupHeaderSection5"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00019593980687204748R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.591360092163086R), Telerik.Reporting.Drawing.Unit.Mm(4.0R))
        Me.TextBox30.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox30.Style.Color = System.Drawing.Color.Navy
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "Em caso de transição, terá que selecionar uma das seguintes disciplinas (Língua E" &
    "strangeira II):"
        '
        'CheckBox1
        '
        Me.CheckBox1.CanGrow = False
        Me.CheckBox1.CanShrink = False
        Me.CheckBox1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox1.CheckedImage = My.Resources.Resources.preenchido
        Me.CheckBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.312005877494812R), Telerik.Reporting.Drawing.Unit.Cm(0.5988394021987915R))
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.CheckBox1.Style.Color = System.Drawing.Color.Gray
        Me.CheckBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.CheckBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.CheckBox1.Text = "Inglês"
        Me.CheckBox1.UncheckedImage = My.Resources.Resources.vazio
        Me.CheckBox1.Value = "=Fields.Ingles"
        '
        'CheckBox2
        '
        Me.CheckBox2.CanGrow = False
        Me.CheckBox2.CanShrink = False
        Me.CheckBox2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox2.CheckedImage = My.Resources.Resources.preenchido
        Me.CheckBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.5988394021987915R))
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.CheckBox2.Style.Color = System.Drawing.Color.Gray
        Me.CheckBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.CheckBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.CheckBox2.Text = "Francês"
        Me.CheckBox2.UncheckedImage = My.Resources.Resources.vazio
        Me.CheckBox2.Value = "=Fields.Frances"
        '
        'CheckBox3
        '
        Me.CheckBox3.CanGrow = False
        Me.CheckBox3.CanShrink = False
        Me.CheckBox3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox3.CheckedImage = My.Resources.Resources.preenchido
        Me.CheckBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.304305553436279R), Telerik.Reporting.Drawing.Unit.Cm(0.5988394021987915R))
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999998331069946R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.CheckBox3.Style.Color = System.Drawing.Color.Gray
        Me.CheckBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.CheckBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.CheckBox3.Text = "Espanhol"
        Me.CheckBox3.UncheckedImage = My.Resources.Resources.vazio
        Me.CheckBox3.Value = "=Fields.Espanhol"
        '
        'CheckBox4
        '
        Me.CheckBox4.CanGrow = False
        Me.CheckBox4.CanShrink = False
        Me.CheckBox4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox4.CheckedImage = My.Resources.Resources.preenchido
        Me.CheckBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.974099159240723R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5476691722869873R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.CheckBox4.Style.Color = System.Drawing.Color.Gray
        Me.CheckBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.CheckBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.CheckBox4.Text = "Alemão"
        Me.CheckBox4.UncheckedImage = My.Resources.Resources.vazio
        Me.CheckBox4.Value = "=Fields.Alemao"
        '
        'groupFooterSection10
        '
        Me.groupFooterSection10.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7677091360092163R)
        Me.groupFooterSection10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubBoletimVacinas})
        Me.groupFooterSection10.Name = "groupFooterSection10"
        '
        'SubBoletimVacinas
        '
        Me.SubBoletimVacinas.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.SubBoletimVacinas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.SubBoletimVacinas.Name = "SubBoletimVacinas"
        InstanceReportSource5.ReportDocument = Nothing
        Me.SubBoletimVacinas.ReportSource = InstanceReportSource5
        Me.SubBoletimVacinas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.001741409301758R), Telerik.Reporting.Drawing.Unit.Cm(0.7677091360092163R))
        '
        'groupHeaderSection11
        '
        Me.groupHeaderSection11.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.groupHeaderSection11.Name = "groupHeaderSection11"
        Me.groupHeaderSection11.Style.Visible = False
        '
        'groupFooterSection8
        '
        FormattingRule9.Filters.Add(New Telerik.Reporting.Filter("= Fields.SuprimeAutorizacaoSaidaEscola", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule9.Style.Visible = False
        Me.groupFooterSection8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule9})
        Me.groupFooterSection8.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7000001072883606R)
        Me.groupFooterSection8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubReportAutorizacaoSaidaDaEscola})
        Me.groupFooterSection8.Name = "groupFooterSection8"
        '
        'SubReportAutorizacaoSaidaDaEscola
        '
        Me.SubReportAutorizacaoSaidaDaEscola.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.SubReportAutorizacaoSaidaDaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.SubReportAutorizacaoSaidaDaEscola.Name = "SubReportAutorizacaoSaidaDaEscola"
        InstanceReportSource6.ReportDocument = Nothing
        Me.SubReportAutorizacaoSaidaDaEscola.ReportSource = InstanceReportSource6
        Me.SubReportAutorizacaoSaidaDaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.001741409301758R), Telerik.Reporting.Drawing.Unit.Cm(0.7000001072883606R))
        '
        'groupHeaderSection9
        '
        Me.groupHeaderSection9.Height = Telerik.Reporting.Drawing.Unit.Cm(0.36867183446884155R)
        Me.groupHeaderSection9.Name = "groupHeaderSection9"
        Me.groupHeaderSection9.Style.Visible = False
        '
        'PB_Fotografia
        '
        Me.PB_Fotografia.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Foto"))
        Me.PB_Fotografia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.30000114440918R), Telerik.Reporting.Drawing.Unit.Cm(3.5999999046325684R))
        Me.PB_Fotografia.Name = "PB_Fotografia"
        Me.PB_Fotografia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6199982166290283R), Telerik.Reporting.Drawing.Unit.Cm(2.200000524520874R))
        Me.PB_Fotografia.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.PB_Fotografia.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.899999618530273R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {txt_NumeroAluno, TextBox4, TextBox3, TextBox2, txt_anoEscolar, txt_Turma, TextBox8, txt_numProcesso, txt_comentariosCabecalho, TextBox114, TextBox122, Me.PB_Fotografia, Me.txtNomeEscola, Me.Shape1, Me.Shape2, Me.pbLogoCentral, Me.pbLogoEsquerda, Me.pbLogoDireita, TextBox1, TextBox10})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.9874999523162842R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.490208387374878R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.622499942779541R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3243753910064697R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.66479206085205R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229162991046906R)
        Me.detail.Name = "detail"
        Me.detail.Style.Visible = False
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5322896242141724R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Shape5, Me.txtMoradaEscola, Me.txtIDRelatorio, Me.txtEmailEscola, Me.txtFaxEscola, Me.txtTelfEscola, Me.txt_Impressao, Me.txtData})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtMoradaEscola.CanShrink = True
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.000200271606445R), Telerik.Reporting.Drawing.Unit.Cm(0.24395796656608582R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.02136516571045R), Telerik.Reporting.Drawing.Unit.Cm(0.8001973628997803R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtMoradaEscola.TextWrap = False
        Me.txtMoradaEscola.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtIDRelatorio.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Id"))
        Me.txtIDRelatorio.CanShrink = True
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.24395738542079926R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Bold = False
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.TextWrap = False
        Me.txtIDRelatorio.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.937893867492676R), Telerik.Reporting.Drawing.Unit.Cm(1.0443520545959473R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.042083740234375R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtEmailEscola.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.TextWrap = False
        Me.txtEmailEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.038309097290039R), Telerik.Reporting.Drawing.Unit.Cm(0.644154965877533R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.941767454147339R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFaxEscola.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.TextWrap = False
        Me.txtFaxEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtTelfEscola.CanShrink = True
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.037991523742676R), Telerik.Reporting.Drawing.Unit.Cm(0.24395738542079926R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9420835971832275R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTelfEscola.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.TextWrap = False
        Me.txtTelfEscola.Value = ""
        '
        'txt_Impressao
        '
        Me.txt_Impressao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.011257926002144814R), Telerik.Reporting.Drawing.Unit.Cm(1.044352650642395R))
        Me.txt_Impressao.Name = "txt_Impressao"
        Me.txt_Impressao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9997998476028442R), Telerik.Reporting.Drawing.Unit.Cm(0.3999987244606018R))
        Me.txt_Impressao.Style.Color = System.Drawing.Color.Gray
        Me.txt_Impressao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Impressao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Impressao.Value = "Impresso em:"
        '
        'txtData
        '
        Me.txtData.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0112578868865967R), Telerik.Reporting.Drawing.Unit.Cm(1.044352650642395R))
        Me.txtData.Name = "txtData"
        Me.txtData.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.988742351531982R), Telerik.Reporting.Drawing.Unit.Cm(0.39999815821647644R))
        Me.txtData.Style.Color = System.Drawing.Color.Gray
        Me.txtData.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtData.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtData.Value = ""
        '
        'TextBox123
        '
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0902082920074463R), Telerik.Reporting.Drawing.Unit.Cm(0.3997996747493744R))
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(EB017M.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'EB017M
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
        Group4.GroupFooter = Me.groupFooterSection9
        Group4.GroupHeader = Me.groupHeaderSection10
        Group4.Name = "group10"
        Group5.GroupFooter = Me.groupFooterSection2
        Group5.GroupHeader = Me.groupHeaderSection2
        Group5.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Group5.Name = "group2"
        Group6.GroupFooter = groupFooterSection7
        Group6.GroupHeader = Me.groupHeaderSection8
        Group6.Name = "group8"
        Group7.GroupFooter = Me.groupFooterSection3
        Group7.GroupHeader = Me.groupHeaderSection3
        Group7.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Group7.Name = "group3"
        Group8.GroupFooter = Me.groupFooterSection4
        Group8.GroupHeader = Me.groupHeaderSection4
        Group8.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Group8.Name = "group4"
        Group9.GroupFooter = Me.groupFooterSection5
        Group9.GroupHeader = Me.groupHeaderSection5
        Group9.Name = "group5"
        Group10.GroupFooter = Me.groupFooterSection10
        Group10.GroupHeader = Me.groupHeaderSection11
        Group10.Name = "group11"
        Group11.GroupFooter = groupFooterSection6
        Group11.GroupHeader = groupHeaderSection7
        Group11.Name = "group7"
        Group12.GroupFooter = Me.groupFooterSection8
        Group12.GroupHeader = Me.groupHeaderSection9
        Group12.Name = "group9"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2, Group3, Group4, Group5, Group6, Group7, Group8, Group9, Group10, Group11, Group12})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, groupHeaderSection6, Me.groupToWhitePage, Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection10, Me.groupFooterSection9, Me.groupHeaderSection2, Me.groupFooterSection2, Me.groupHeaderSection8, groupFooterSection7, Me.groupHeaderSection3, Me.groupFooterSection3, Me.groupHeaderSection4, Me.groupFooterSection4, Me.groupHeaderSection5, Me.groupFooterSection5, Me.groupHeaderSection11, Me.groupFooterSection10, groupHeaderSection7, groupFooterSection6, Me.groupHeaderSection9, Me.groupFooterSection8, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "BoletimRenovacaoMatricula"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.001741409301758R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

#End Region

End Class
End Namespace
