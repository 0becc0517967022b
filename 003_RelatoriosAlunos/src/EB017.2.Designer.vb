Namespace Relatorios.Alunos
Partial Class EB017
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim instanceReportSource9 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim instanceReportSource10 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim formattingRule14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim instanceReportSource11 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim instanceReportSource12 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim formattingRule15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim instanceReportSource13 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim group As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group6 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group9 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group10 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group8 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group4 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group5 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group7 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group11 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule11 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox131 = New Telerik.Reporting.TextBox()
        Me.txtFrequentou = New Telerik.Reporting.HtmlTextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.txt_TelefoneAlunoAtualizacao = New Telerik.Reporting.TextBox()
        Me.txt_MoradaAlunoAtualizacao = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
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
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.Shape6 = New Telerik.Reporting.Shape()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.Shape7 = New Telerik.Reporting.Shape()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.Table4 = New Telerik.Reporting.Table()
        Me.groupToWhitePage = New Telerik.Reporting.GroupFooterSection()
        Me.groupFooterSection8 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection9 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection9 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection10 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.SubReportAutorizacaoSaidaDaEscola = New Telerik.Reporting.SubReport()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.Table3 = New Telerik.Reporting.Table()
        Me.Panel7 = New Telerik.Reporting.Panel()
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupHeaderSection8 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.subReportDisciplinaFacultativa = New Telerik.Reporting.SubReport()
        Me.groupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.subReportMudancaEscola = New Telerik.Reporting.SubReport()
        Me.groupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.subBoletimVacinas = New Telerik.Reporting.SubReport()
        Me.groupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection5 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection5 = New Telerik.Reporting.GroupHeaderSection()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.CheckBox4 = New Telerik.Reporting.CheckBox()
        Me.CheckBox3 = New Telerik.Reporting.CheckBox()
        Me.CheckBox2 = New Telerik.Reporting.CheckBox()
        Me.CheckBox1 = New Telerik.Reporting.CheckBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection10 = New Telerik.Reporting.GroupFooterSection()
        Me.subEnsinoArticulado = New Telerik.Reporting.SubReport()
        Me.groupHeaderSection11 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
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
        Dim pnlDadosPessoais As Telerik.Reporting.Panel = New Telerik.Reporting.Panel()
        Dim htmlLEII As Telerik.Reporting.HtmlTextBox = New Telerik.Reporting.HtmlTextBox()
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
        Dim Panel3 As Telerik.Reporting.Panel = New Telerik.Reporting.Panel()
        Dim TextBox129 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim Panel2 As Telerik.Reporting.Panel = New Telerik.Reporting.Panel()
        Dim TextBox113 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox112 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox111 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox110 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim Shape5 As Telerik.Reporting.Shape = New Telerik.Reporting.Shape()
        Dim HtmlTextBox5 As Telerik.Reporting.HtmlTextBox = New Telerik.Reporting.HtmlTextBox()
        Dim HtmlTextBox7 As Telerik.Reporting.HtmlTextBox = New Telerik.Reporting.HtmlTextBox()
        Dim TextBox64 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim HtmlTextBox6 As Telerik.Reporting.HtmlTextBox = New Telerik.Reporting.HtmlTextBox()
        Dim TextBox67 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim PB_Fotografia As Telerik.Reporting.PictureBox = New Telerik.Reporting.PictureBox()
        Dim groupHeaderSection6 As Telerik.Reporting.GroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Dim groupHeaderSection7 As Telerik.Reporting.GroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Dim groupFooterSection6 As Telerik.Reporting.GroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Dim groupFooterSection7 As Telerik.Reporting.GroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Dim HtmlTextBox1 As Telerik.Reporting.HtmlTextBox = New Telerik.Reporting.HtmlTextBox()
        Dim TextBox38 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox39 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox37 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox36 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox32 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox76 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox79 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox24 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox1 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox196 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox195 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox194 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox193 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox192 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox191 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox190 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox189 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox188 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox187 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox186 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox185 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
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
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pnlDadosPessoais
        '
        pnlDadosPessoais.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox34, Me.TextBox33, Me.TextBox131, Me.txtFrequentou})
        pnlDadosPessoais.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.6000001430511475R, Telerik.Reporting.Drawing.UnitType.Cm))
        pnlDadosPessoais.Name = "pnlDadosPessoais"
        pnlDadosPessoais.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(19R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.9999995231628418R, Telerik.Reporting.Drawing.UnitType.Cm))
        pnlDadosPessoais.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox34
        '
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.899899959564209R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3998996615409851R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox34.Style.Color = System.Drawing.Color.White
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox34.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "DADOS PESSOAIS EM RELAÇÃO AO ANO ANTERIOR"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(17.16145896911621R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5150073170661926R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.7935529351234436R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39979955554008484R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox33.Style.Color = System.Drawing.Color.Navy
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "NEE"
        '
        'TextBox131
        '
        Me.TextBox131.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(17.955211639404297R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5150070190429688R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.9261487722396851R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39979955554008484R, Telerik.Reporting.Drawing.UnitType.Cm))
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
        Me.txtFrequentou.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.09999994933605194R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5150073170661926R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFrequentou.Name = "txtFrequentou"
        Me.txtFrequentou.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(16.69999885559082R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFrequentou.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFrequentou.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'htmlLEII
        '
        htmlLEII.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.09999994933605194R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00020024616969749331R, Telerik.Reporting.Drawing.UnitType.Cm))
        htmlLEII.Name = "htmlLEII"
        htmlLEII.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(16.399999618530273R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.499799907207489R, Telerik.Reporting.Drawing.UnitType.Cm))
        htmlLEII.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        htmlLEII.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        htmlLEII.Value = "Língua Estrangeira II - <strong>{Fields.LEII}</strong>"
        '
        'txt_NumeroAluno
        '
        txt_NumeroAluno.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.301779747009277R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(5.500208377838135R, Telerik.Reporting.Drawing.UnitType.Cm))
        txt_NumeroAluno.Name = "txt_NumeroAluno"
        txt_NumeroAluno.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.3760275840759277R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3998996615409851R, Telerik.Reporting.Drawing.UnitType.Cm))
        txt_NumeroAluno.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        txt_NumeroAluno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txt_NumeroAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        txt_NumeroAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txt_NumeroAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txt_NumeroAluno.Value = " "
        '
        'TextBox4
        '
        TextBox4.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(11.814696311950684R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox4.Name = "TextBox4"
        TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4868831634521484R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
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
        TextBox3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(11.814696311950684R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(5.500208377838135R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox3.Name = "TextBox3"
        TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4868831634521484R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3998996615409851R, Telerik.Reporting.Drawing.UnitType.Cm))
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
        TextBox2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(11.814696311950684R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(5.949999809265137R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox2.Name = "TextBox2"
        TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.7999991178512573R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3998996615409851R, Telerik.Reporting.Drawing.UnitType.Cm))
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
        txt_anoEscolar.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(12.614895820617676R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(5.949999809265137R, Telerik.Reporting.Drawing.UnitType.Cm))
        txt_anoEscolar.Name = "txt_anoEscolar"
        txt_anoEscolar.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7631291151046753R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        txt_anoEscolar.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        txt_anoEscolar.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txt_anoEscolar.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        txt_anoEscolar.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txt_anoEscolar.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txt_anoEscolar.Value = "= Fields.AnoSeguinte"
        '
        'txt_Turma
        '
        txt_Turma.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.598237991333008R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(5.949999809265137R, Telerik.Reporting.Drawing.UnitType.Cm))
        txt_Turma.Name = "txt_Turma"
        txt_Turma.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.0795692205429077R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        txt_Turma.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        txt_Turma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txt_Turma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        txt_Turma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txt_Turma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txt_Turma.Value = " "
        '
        'TextBox8
        '
        TextBox8.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.59282112121582R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(5.949999809265137R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox8.Name = "TextBox8"
        TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.9998006820678711R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3998996615409851R, Telerik.Reporting.Drawing.UnitType.Cm))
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
        txt_numProcesso.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.301779747009277R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        txt_numProcesso.Name = "txt_numProcesso"
        txt_numProcesso.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.3760275840759277R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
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
        txt_comentariosCabecalho.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.5999996662139893R, Telerik.Reporting.Drawing.UnitType.Cm))
        txt_comentariosCabecalho.Name = "txt_comentariosCabecalho"
        txt_comentariosCabecalho.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(16.799999237060547R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000002145767212R, Telerik.Reporting.Drawing.UnitType.Cm))
        txt_comentariosCabecalho.Style.Color = System.Drawing.Color.Navy
        txt_comentariosCabecalho.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        txt_comentariosCabecalho.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txt_comentariosCabecalho.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox114
        '
        TextBox114.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.804783344268799R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox114.Name = "TextBox114"
        TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.976043701171875R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5952169299125671R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox114.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox114.Style.Color = System.Drawing.Color.White
        TextBox114.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox114.Value = "= Fields.Titulo"
        '
        'TextBox122
        '
        TextBox122.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9.49365520477295R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.499999046325684R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox122.Name = "TextBox122"
        TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.099998712539673R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999463558197R, Telerik.Reporting.Drawing.UnitType.Cm))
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
        Panel3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00019863128545694053R, Telerik.Reporting.Drawing.UnitType.Cm))
        Panel3.Name = "Panel3"
        Panel3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.99989891052246R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.7998009920120239R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.18577677011489868R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000033378601074R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox19.Style.Color = System.Drawing.Color.Navy
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "Oferta de Escola:"
        '
        'TextBox129
        '
        TextBox129.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.400200366973877R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.18577677011489868R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox129.Name = "TextBox129"
        TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(16.57813262939453R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox129.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox129.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox129.Value = "= Fields.OfertaEscola"
        '
        'Panel2
        '
        Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Panel2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.021767888218164444R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Panel2.Name = "Panel2"
        Panel2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(19.004589080810547R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.2998998165130615R, Telerik.Reporting.Drawing.UnitType.Cm))
        Panel2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(18.99989891052246R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(2.1997995376586914R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.Table1.Body.SetCellContent(0, 0, Me.Panel1)
        tableGroup.Name = "tableGroup"
        Me.Table1.ColumnGroups.Add(tableGroup)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.004690443631261587R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Table1.Name = "Table1"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailTableGroup)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.99989891052246R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.1997995376586914R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, TextBox113, TextBox112, TextBox111, TextBox110, Me.TextBox28, Me.TextBox26, Me.txt_TelefoneAlunoAtualizacao, Me.txt_MoradaAlunoAtualizacao, Me.TextBox17, Me.TextBox16, Me.TextBox10, Me.TextBox13, Me.TextBox12})
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.99989891052246R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.1997995376586914R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Panel1.StyleName = ""
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(10.500000953674316R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3998996615409851R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox7.Style.Color = System.Drawing.Color.White
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "ATUALIZAÇÃO DE DADOS (se houver alteração em relação ao ano anterior)"
        '
        'TextBox113
        '
        TextBox113.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.610416412353516R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.6933332681655884R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox113.Name = "TextBox113"
        TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.3235321044921875R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000014066696167R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox113.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox113.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox113.Value = "= Fields.ContactoTelefonicoEE"
        '
        'TextBox112
        '
        TextBox112.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.7531168460845947R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.6933332681655884R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox112.Name = "TextBox112"
        TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(10.078030586242676R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000033378601074R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox112.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox112.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox112.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox112.Value = "= Fields.MoradaEE"
        '
        'TextBox111
        '
        TextBox111.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.610416412353516R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.68791663646698R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox111.Name = "TextBox111"
        TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.32353138923645R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000060200691223R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox111.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox111.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox111.Value = "= Fields.Parentesco"
        '
        'TextBox110
        '
        TextBox110.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.064375877380371R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.68791663646698R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox110.Name = "TextBox110"
        TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.766773223876953R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000060200691223R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox110.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox110.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox110.Value = "= Fields.NomeEE"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(12.911665916442871R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.6933332681655884R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.6926214694976807R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox28.Style.Color = System.Drawing.Color.Navy
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "Contacto telefónico"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(12.911665916442871R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.1906249523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.6926214694976807R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox26.Style.Color = System.Drawing.Color.Navy
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "Contacto telefónico"
        '
        'txt_TelefoneAlunoAtualizacao
        '
        Me.txt_TelefoneAlunoAtualizacao.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.610416412353516R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.1906249523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txt_TelefoneAlunoAtualizacao.Name = "txt_TelefoneAlunoAtualizacao"
        Me.txt_TelefoneAlunoAtualizacao.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.323529005050659R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txt_TelefoneAlunoAtualizacao.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_TelefoneAlunoAtualizacao.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_TelefoneAlunoAtualizacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_TelefoneAlunoAtualizacao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_TelefoneAlunoAtualizacao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_TelefoneAlunoAtualizacao.Value = "= Fields.ContactoTelefonicoAtualizacaoDadosAluno"
        '
        'txt_MoradaAlunoAtualizacao
        '
        Me.txt_MoradaAlunoAtualizacao.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.7531168460845947R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.1906249523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txt_MoradaAlunoAtualizacao.Name = "txt_MoradaAlunoAtualizacao"
        Me.txt_MoradaAlunoAtualizacao.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(10.078031539916992R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999992609024048R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txt_MoradaAlunoAtualizacao.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_MoradaAlunoAtualizacao.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaAlunoAtualizacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_MoradaAlunoAtualizacao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_MoradaAlunoAtualizacao.Value = "= Fields.MoradaAluno"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.4531170129776R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.6906250715255737R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2997996807098389R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000033378601074R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox17.Style.Color = System.Drawing.Color.Navy
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "E. Educ."
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.4531166553497314R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.1906249523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2997997999191284R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000033378601074R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox16.Style.Color = System.Drawing.Color.Navy
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "Aluno"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.05291666463017464R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.1906249523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.399999976158142R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.8999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox10.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.Color = System.Drawing.Color.Navy
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "Morada"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(12.911665916442871R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.68791663646698R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.6926214694976807R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "Parentesco"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.05291666463017464R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.68791663646698R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.011258602142334R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox12.Style.Color = System.Drawing.Color.Navy
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "Nome do Encarregado de Educação"
        '
        'Shape5
        '
        Shape5.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Shape5.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(-6.8128105112919E-07R, Telerik.Reporting.Drawing.UnitType.Cm))
        Shape5.Name = "Shape5"
        Shape5.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Shape5.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.999996185302734R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.13229165971279144R, Telerik.Reporting.Drawing.UnitType.Cm))
        Shape5.Stretch = True
        Shape5.Style.LineColor = System.Drawing.Color.Silver
        Shape5.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'HtmlTextBox5
        '
        HtmlTextBox5.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm))
        HtmlTextBox5.Name = "HtmlTextBox5"
        HtmlTextBox5.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.911296844482422R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        HtmlTextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        HtmlTextBox5.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        HtmlTextBox5.Value = "<span style=""color: #808080""><strong>{Fields.TituloTextoRodape}</strong></span> {" & _
    "Fields.TextoRodape}"
        '
        'HtmlTextBox7
        '
        HtmlTextBox7.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.20000070333480835R, Telerik.Reporting.Drawing.UnitType.Cm))
        HtmlTextBox7.Name = "HtmlTextBox7"
        HtmlTextBox7.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.6996989250183105R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.44999998807907104R, Telerik.Reporting.Drawing.UnitType.Cm))
        HtmlTextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        HtmlTextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        HtmlTextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        HtmlTextBox7.Value = "O(A) Diretor(a) de Turma:"
        '
        'TextBox64
        '
        TextBox64.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.650199294090271R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox64.Name = "TextBox64"
        TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.6996989250183105R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4497033655643463R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox64.Value = "Data: __/__/____"
        '
        'HtmlTextBox6
        '
        HtmlTextBox6.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.20000070333480835R, Telerik.Reporting.Drawing.UnitType.Cm))
        HtmlTextBox6.Name = "HtmlTextBox6"
        HtmlTextBox6.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.6996989250183105R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.44999998807907104R, Telerik.Reporting.Drawing.UnitType.Cm))
        HtmlTextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        HtmlTextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        HtmlTextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        HtmlTextBox6.Value = "O(A) Encarregado(a) de Educação:"
        '
        'TextBox67
        '
        TextBox67.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.650199294090271R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox67.Name = "TextBox67"
        TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.6996989250183105R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4497033655643463R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox67.Value = "Data: __/__/____"
        '
        'PB_Fotografia
        '
        PB_Fotografia.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Foto"))
        PB_Fotografia.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(16.929588317871094R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.5999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm))
        PB_Fotografia.Name = "PB_Fotografia"
        PB_Fotografia.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0199999809265137R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.75R, Telerik.Reporting.Drawing.UnitType.Cm))
        PB_Fotografia.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'groupHeaderSection6
        '
        groupHeaderSection6.Height = New Telerik.Reporting.Drawing.Unit(0.13229165971279144R, Telerik.Reporting.Drawing.UnitType.Cm)
        groupHeaderSection6.Name = "groupHeaderSection6"
        groupHeaderSection6.Style.Visible = False
        '
        'groupHeaderSection7
        '
        groupHeaderSection7.Height = New Telerik.Reporting.Drawing.Unit(0.13229171931743622R, Telerik.Reporting.Drawing.UnitType.Cm)
        groupHeaderSection7.Name = "groupHeaderSection7"
        groupHeaderSection7.Style.Visible = False
        '
        'groupFooterSection6
        '
        groupFooterSection6.Height = New Telerik.Reporting.Drawing.Unit(0.16857260465621948R, Telerik.Reporting.Drawing.UnitType.Cm)
        groupFooterSection6.Name = "groupFooterSection6"
        groupFooterSection6.Style.Visible = False
        '
        'groupFooterSection7
        '
        groupFooterSection7.Height = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Cm)
        groupFooterSection7.Name = "groupFooterSection7"
        groupFooterSection7.Style.Visible = False
        '
        'HtmlTextBox1
        '
        HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.1090986356139183R, Telerik.Reporting.Drawing.UnitType.Cm))
        HtmlTextBox1.Name = "HtmlTextBox1"
        HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.911296844482422R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        HtmlTextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        HtmlTextBox1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        HtmlTextBox1.Value = "<span style=""color: #808080""><strong>{Fields.TituloObservacoes}</strong><strong>" &
    " </strong></span>{Fields.Observacoes}"
        '
        'TextBox38
        '
        TextBox38.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(11.814697265625R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(5R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox38.Name = "TextBox38"
        TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4868831634521484R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox38.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox38.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox38.Style.Color = System.Drawing.Color.White
        TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox38.Value = "N.º SIGO"
        '
        'TextBox39
        '
        TextBox39.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.301779747009277R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(5R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox39.Name = "TextBox39"
        TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.3760275840759277R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox39.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox39.Value = "= Fields.NRSIGO"
        '
        'TextBox37
        '
        TextBox37.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02645833231508732R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0793749988079071R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox37.Name = "TextBox37"
        TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.099999904632568R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.450000524520874R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox37.Style.Color = System.Drawing.Color.Navy
        TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox37.Value = "Atividades de Enriquecimento Curricular"
        '
        'TextBox36
        '
        TextBox36.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(7.514166355133057R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0793749988079071R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox36.Name = "TextBox36"
        TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.5997994542121887R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4499994218349457R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox36.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox36.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox36.Value = ""
        '
        'TextBox32
        '
        TextBox32.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.149166107177734R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0793749988079071R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox32.Name = "TextBox32"
        TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.9881330728530884R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.44999998807907104R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox32.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox32.Style.Color = System.Drawing.Color.Navy
        TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox32.Value = "Sim"
        '
        'TextBox76
        '
        TextBox76.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9.419166564941406R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0793749988079071R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox76.Name = "TextBox76"
        TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.5997994542121887R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4499994218349457R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox76.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox76.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox76.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox76.Value = ""
        '
        'TextBox79
        '
        TextBox79.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10.033857345581055R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0793749988079071R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox79.Name = "TextBox79"
        TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.9881330728530884R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.44999998807907104R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox79.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox79.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox79.Style.Color = System.Drawing.Color.Navy
        TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox79.Value = "Não"
        '
        'TextBox24
        '
        TextBox24.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.208124160766602R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0793749988079071R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox24.Name = "TextBox24"
        TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.7806360721588135R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.44999998807907104R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox24.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox24.Style.Color = System.Drawing.Color.Navy
        TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox24.Value = "Ass:"
        '
        'TextBox1
        '
        TextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.028332710266113R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0793749988079071R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox1.Name = "TextBox1"
        TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.944697856903076R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4500007927417755R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox1.Style.BorderColor.Bottom = System.Drawing.Color.Black
        TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox1.Value = " "
        '
        'TextBox196
        '
        TextBox196.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9.71020793914795R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.999997615814209R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox196.Name = "TextBox196"
        TextBox196.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.283023834228516R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.44999998807907104R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox196.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox196.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox196.Style.Color = System.Drawing.Color.Navy
        TextBox196.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox196.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox196.Value = ""
        '
        'TextBox195
        '
        TextBox195.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.905624866485596R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.999997615814209R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox195.Name = "TextBox195"
        TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.7942755222320557R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.44999998807907104R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox195.Style.Color = System.Drawing.Color.Navy
        TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox195.Value = "Tipo de documento:"
        '
        'TextBox194
        '
        TextBox194.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.847291469573975R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.999997615814209R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox194.Name = "TextBox194"
        TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.599999725818634R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49999961256980896R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox194.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox194.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox194.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox194.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox194.Value = ""
        '
        'TextBox193
        '
        TextBox193.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.999997615814209R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox193.Name = "TextBox193"
        TextBox193.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.600000381469727R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.450000524520874R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox193.Style.Color = System.Drawing.Color.Navy
        TextBox193.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox193.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox193.Value = "Verificação do documento de identificação"
        '
        'TextBox192
        '
        TextBox192.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.3120810985565186R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox192.Name = "TextBox192"
        TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(14.300002098083496R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.450000524520874R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox192.Style.Color = System.Drawing.Color.Navy
        TextBox192.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox192.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox192.Value = "Verificação dos últimos dados relativos à composição do agregado familiar validad" & _
    "os pela Autoridade Tributária"
        '
        'TextBox191
        '
        TextBox191.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.552083015441895R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.2856225967407227R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox191.Name = "TextBox191"
        TextBox191.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.599999725818634R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4499994218349457R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox191.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox191.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox191.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox191.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox191.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox191.Value = ""
        '
        'TextBox190
        '
        TextBox190.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.572500228881836R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.5977060794830322R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox190.Name = "TextBox190"
        TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.5997994542121887R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4499994218349457R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox190.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox190.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox190.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox190.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox190.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox190.Value = ""
        '
        'TextBox189
        '
        TextBox189.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.5977060794830322R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox189.Name = "TextBox189"
        TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(8.300000190734863R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.450000524520874R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox189.Style.Color = System.Drawing.Color.Navy
        TextBox189.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox189.Value = "Verificação do subsistema de saúde/seguradora (caso aplicável)"
        '
        'TextBox188
        '
        TextBox188.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(7.0908331871032715R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.9097893834114075R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox188.Name = "TextBox188"
        TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.5997994542121887R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4499994218349457R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox188.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox188.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox188.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox188.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox188.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox188.Value = ""
        '
        'TextBox187
        '
        TextBox187.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.9097893834114075R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox187.Name = "TextBox187"
        TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.799999713897705R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.450000524520874R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox187.Style.Color = System.Drawing.Color.Navy
        TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox187.Value = "Verificação do Cartão de Utente/Beneficiário (SNS)"
        '
        'TextBox186
        '
        TextBox186.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.19541442394256592R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox186.Name = "TextBox186"
        TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(8.199999809265137R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.450000524520874R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox186.Style.Color = System.Drawing.Color.Navy
        TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox186.Value = "Verificação do n.º de identificação da Segurança Social (NISS)"
        '
        'TextBox185
        '
        TextBox185.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.493124961853027R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.19541442394256592R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox185.Name = "TextBox185"
        TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.5997994542121887R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4499994218349457R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox185.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox185.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox185.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox185.Value = ""
        '
        'pnlIdentificacao
        '
        pnlIdentificacao.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox5, TextBox6, Me.TextBox9, TextBox11, Me.TextBox14, Me.TextBox15, Me.TextBox18, TextBox20, TextBox21, Me.TextBox23, TextBox25, TextBox27, Me.TextBox29, Me.TextBox31, Me.TextBox91, Me.TextBox94, Me.TextBox96, Me.TextBox97, Me.TextBox98, Me.TextBox99, Me.TextBox100, TextBox101, TextBox102, TextBox103, TextBox104, TextBox105, TextBox106})
        pnlIdentificacao.Name = "pnlIdentificacao"
        pnlIdentificacao.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.999998092651367R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.5065720081329346R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'TextBox5
        '
        TextBox5.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox5.Name = "TextBox5"
        TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.599899768829346R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3998996615409851R, Telerik.Reporting.Drawing.UnitType.Cm))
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
        TextBox6.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5376402139663696R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox6.Name = "TextBox6"
        TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.8998998403549194R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.41451334953308105R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox6.Style.Color = System.Drawing.Color.Navy
        TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox6.Value = "Nome"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(13.800000190734863R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5400000214576721R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.299999952316284R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox9.Style.Color = System.Drawing.Color.Navy
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Value = "Data nascimento"
        '
        'TextBox11
        '
        TextBox11.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.021566936746239662R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0376406908035278R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox11.Name = "TextBox11"
        TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.178333044052124R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox11.Style.Color = System.Drawing.Color.Navy
        TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox11.Value = "Nº doc."
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.011358261108398R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0376410484313965R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.9997999668121338R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox14.Style.Color = System.Drawing.Color.Navy
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "Data validade"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(11.022191047668457R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0376410484313965R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.8889658451080322R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox15.Style.Color = System.Drawing.Color.Navy
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "NISS"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.02208137512207R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0376410484313965R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.8889658451080322R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox18.Style.Color = System.Drawing.Color.Navy
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "NIF"
        '
        'TextBox20
        '
        TextBox20.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.00947508867830038R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.5376410484313965R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox20.Name = "TextBox20"
        TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.490424871444702R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox20.Style.Color = System.Drawing.Color.Navy
        TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox20.Value = "Freguesia de residência"
        '
        'TextBox21
        '
        TextBox21.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.0521531105041504R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox21.Name = "TextBox21"
        TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.3999000787734985R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox21.Style.Color = System.Drawing.Color.Navy
        TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox21.Value = "Filho de"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(11.022191047668457R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.037640333175659R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.8889658451080322R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox23.Style.Color = System.Drawing.Color.Navy
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "e de"
        '
        'TextBox25
        '
        TextBox25.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.0093052793536117E-07R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.552152156829834R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox25.Name = "TextBox25"
        TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.3999000787734985R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox25.Style.Color = System.Drawing.Color.Navy
        TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox25.Value = "Morada"
        '
        'TextBox27
        '
        TextBox27.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.037640333175659R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox27.Name = "TextBox27"
        TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.6998997926712036R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox27.Style.Color = System.Drawing.Color.Navy
        TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox27.Value = "Cód. postal"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(7.011358261108398R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.0376415252685547R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.688542127609253R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox29.Style.Color = System.Drawing.Color.Navy
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "Contacto telefónico"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(12.999899864196777R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.0376415252685547R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.9978086948394775R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox31.Style.Color = System.Drawing.Color.Navy
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "Email"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.90010005235672R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5376405119895935R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(12.899999618530273R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox91.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox91.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "= Fields.NomeAluno"
        '
        'TextBox94
        '
        Me.TextBox94.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.200100064277649R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0376417636871338R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.8111584186553955R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox94.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.Value = "= Fields.NumBI"
        '
        'TextBox96
        '
        Me.TextBox96.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(7.011358737945557R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0376417636871338R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.010632038116455R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999992609024048R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox96.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox96.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox96.Value = "= Fields.DataValidade"
        '
        'TextBox97
        '
        Me.TextBox97.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(16.100099563598633R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5376405119895935R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.875944137573242R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox97.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox97.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox97.Value = "= Fields.DataNascimento"
        '
        'TextBox98
        '
        Me.TextBox98.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(11.911358833312988R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0376417636871338R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.110522747039795R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999992609024048R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox98.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox98.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox98.Value = "= Fields.NISS"
        '
        'TextBox99
        '
        Me.TextBox99.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.92166519165039R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0376417636871338R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.056668519973755R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999992609024048R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox99.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox99.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox99.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox99.Value = "= Fields.NIF"
        '
        'TextBox100
        '
        Me.TextBox100.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.5001001358032227R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.5374383926391602R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(15.454279899597168R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4002016484737396R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox100.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox100.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.Value = "= Fields.Naturalidade"
        '
        'TextBox101
        '
        TextBox101.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.4001002311706543R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.0521528720855713R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox101.Name = "TextBox101"
        TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.621891021728516R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999992609024048R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox101.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox101.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox101.Value = "= Fields.NomePai"
        '
        'TextBox102
        '
        TextBox102.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.CodigoPostal4 + "" - "" + Fields.CodigoPostal3 + "" - "" + Fields.Loc" & _
                    "alidadeAluno"))
        TextBox102.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.7001001834869385R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.037639617919922R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox102.Name = "TextBox102"
        TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.199900150299072R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000014066696167R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox102.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox102.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox103
        '
        TextBox103.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(11.911358833312988R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.0374410152435303R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox103.Name = "TextBox103"
        TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.043021202087402R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.41471225023269653R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox103.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox103.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox103.Value = "= Fields.NomeMae"
        '
        'TextBox104
        '
        TextBox104.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.4144738912582397R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.552151918411255R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox104.Name = "TextBox104"
        TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(17.539907455444336R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox104.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox104.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox104.Value = "= Fields.ResidenciaAluno"
        '
        'TextBox105
        '
        TextBox105.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9.700100898742676R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.037639617919922R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox105.Name = "TextBox105"
        TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.299598217010498R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000014066696167R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox105.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox105.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox105.Value = "= Fields.ContactoTelefonicoAluno"
        '
        'TextBox106
        '
        TextBox106.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(13.997909545898438R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.037639617919922R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox106.Name = "TextBox106"
        TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.9564714431762695R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999992609024048R, Telerik.Reporting.Drawing.UnitType.Cm))
        TextBox106.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox106.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox106.Value = "= Fields.Email"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = New Telerik.Reporting.Drawing.Unit(1.4894375801086426R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel4, Me.Panel5})
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'Panel4
        '
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {HtmlTextBox7, Me.Shape6, TextBox64})
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9.600000381469727R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0894375666975975R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.399798393249512R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.3000003099441528R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Panel4.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.Panel4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Shape6
        '
        Me.Shape6.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.899699687957764R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49990272521972656R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Shape6.Name = "Shape6"
        Me.Shape6.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape6.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.300000190734863R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.13229165971279144R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Shape6.Style.LineColor = System.Drawing.Color.Black
        Me.Shape6.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Panel5
        '
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {HtmlTextBox6, Me.Shape7, TextBox67})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0894375666975975R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(9.399798393249512R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.3000003099441528R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Panel5.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.Panel5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Shape7
        '
        Me.Shape7.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.899699687957764R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49990272521972656R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Shape7.Name = "Shape7"
        Me.Shape7.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape7.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.300000190734863R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.13229165971279144R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Shape7.Style.LineColor = System.Drawing.Color.Black
        Me.Shape7.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = New Telerik.Reporting.Drawing.Unit(4.600000381469727R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {pnlDadosPessoais, Me.Table4})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'Table4
        '
        Me.Table4.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(18.999998092651367R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.Table4.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(3.5065720081329346R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.Table4.Body.SetCellContent(0, 0, pnlIdentificacao)
        tableGroup3.Name = "tableGroup3"
        Me.Table4.ColumnGroups.Add(tableGroup3)
        Me.Table4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {pnlIdentificacao})
        Me.Table4.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Table4.Name = "Table4"
        detailTableGroup3.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup3.Name = "detailTableGroup3"
        Me.Table4.RowGroups.Add(detailTableGroup3)
        Me.Table4.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.999998092651367R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.5065720081329346R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'groupToWhitePage
        '
        Me.groupToWhitePage.Height = New Telerik.Reporting.Drawing.Unit(0.600962221622467R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupToWhitePage.Name = "groupToWhitePage"
        Me.groupToWhitePage.Style.Visible = False
        '
        'groupFooterSection8
        '
        Me.groupFooterSection8.Height = New Telerik.Reporting.Drawing.Unit(0.23999999463558197R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.groupFooterSection8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {HtmlTextBox5})
        Me.groupFooterSection8.Name = "groupFooterSection8"
        Me.groupFooterSection8.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.groupFooterSection8.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.groupFooterSection8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.groupFooterSection8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'groupHeaderSection9
        '
        Me.groupHeaderSection9.Height = New Telerik.Reporting.Drawing.Unit(0.13229171931743622R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupHeaderSection9.Name = "groupHeaderSection9"
        Me.groupHeaderSection9.Style.Visible = False
        '
        'groupFooterSection9
        '
        formattingRule11.Filters.Add(New Telerik.Reporting.Filter("=Fields.Observacoes is  Null OR Fields.Observacoes like ''", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule11.Style.Visible = False
        Me.groupFooterSection9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule11})
        Me.groupFooterSection9.Height = New Telerik.Reporting.Drawing.Unit(0.6090996265411377R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupFooterSection9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {HtmlTextBox1})
        Me.groupFooterSection9.Name = "groupFooterSection9"
        Me.groupFooterSection9.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.groupFooterSection9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.groupFooterSection9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'groupHeaderSection10
        '
        Me.groupHeaderSection10.Height = New Telerik.Reporting.Drawing.Unit(0.23541687428951263R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupHeaderSection10.Name = "groupHeaderSection10"
        Me.groupHeaderSection10.Style.Visible = False
        '
        'groupFooterSection1
        '
        formattingRule12.Filters.Add(New Telerik.Reporting.Filter("= Fields.SuprimeAutorizacaoSaidaEscola", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule12.Style.Visible = False
        Me.groupFooterSection1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule12})
        Me.groupFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0.6677111387252808R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubReportAutorizacaoSaidaDaEscola})
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.groupFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.groupFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'SubReportAutorizacaoSaidaDaEscola
        '
        Me.SubReportAutorizacaoSaidaDaEscola.Docking = Telerik.Reporting.DockingStyle.Top
        Me.SubReportAutorizacaoSaidaDaEscola.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(9.904649050440639E-05R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.SubReportAutorizacaoSaidaDaEscola.Name = "SubReportAutorizacaoSaidaDaEscola"
        instanceReportSource9.ReportDocument = Nothing
        Me.SubReportAutorizacaoSaidaDaEscola.ReportSource = instanceReportSource9
        Me.SubReportAutorizacaoSaidaDaEscola.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.999998092651367R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6677111387252808R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(0.7000001072883606R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {htmlLEII})
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        Me.groupHeaderSection1.Style.Visible = False
        '
        'groupFooterSection2
        '
        Me.groupFooterSection2.Height = New Telerik.Reporting.Drawing.Unit(1.4664390087127686R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.groupFooterSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table3})
        Me.groupFooterSection2.Name = "groupFooterSection2"
        Me.groupFooterSection2.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.groupFooterSection2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.groupFooterSection2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'Table3
        '
        Me.Table3.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(18.961772918701172R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(3.5999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.Table3.Body.SetCellContent(0, 0, Me.Panel7)
        tableGroup2.Name = "tableGroup2"
        Me.Table3.ColumnGroups.Add(tableGroup2)
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel7})
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Table3.Name = "Table3"
        detailTableGroup2.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup2.Name = "detailTableGroup2"
        Me.Table3.RowGroups.Add(detailTableGroup2)
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.961772918701172R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.5999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'Panel7
        '
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox196, TextBox195, TextBox194, TextBox193, TextBox192, TextBox191, TextBox190, TextBox189, TextBox188, TextBox187, TextBox186, TextBox185})
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.961772918701172R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.5999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Panel7.StyleName = ""
        '
        'groupHeaderSection2
        '
        Me.groupHeaderSection2.Height = New Telerik.Reporting.Drawing.Unit(2.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Panel2})
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        '
        'groupHeaderSection8
        '
        formattingRule13.Filters.Add(New Telerik.Reporting.Filter("= Fields.SuprimeMoral", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule13.Style.Visible = False
        Me.groupHeaderSection8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13})
        Me.groupHeaderSection8.Height = New Telerik.Reporting.Drawing.Unit(1.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupHeaderSection8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox35, Me.subReportDisciplinaFacultativa})
        Me.groupHeaderSection8.Name = "groupHeaderSection8"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.399899959564209R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3998996615409851R, Telerik.Reporting.Drawing.UnitType.Cm))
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
        Me.subReportDisciplinaFacultativa.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.subReportDisciplinaFacultativa.Name = "subReportDisciplinaFacultativa"
        instanceReportSource10.ReportDocument = Nothing
        Me.subReportDisciplinaFacultativa.ReportSource = instanceReportSource10
        Me.subReportDisciplinaFacultativa.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.959999084472656R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.699999988079071R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'groupFooterSection3
        '
        Me.groupFooterSection3.Height = New Telerik.Reporting.Drawing.Unit(0.0520833320915699R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.groupFooterSection3.Name = "groupFooterSection3"
        Me.groupFooterSection3.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.groupFooterSection3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.groupFooterSection3.Style.Visible = False
        '
        'groupHeaderSection3
        '
        formattingRule14.Filters.Add(New Telerik.Reporting.Filter("= Fields.MudarDeEscola", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule14.Style.Visible = False
        Me.groupHeaderSection3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule14})
        Me.groupHeaderSection3.Height = New Telerik.Reporting.Drawing.Unit(1.7354172468185425R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupHeaderSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox52, Me.subReportMudancaEscola})
        Me.groupHeaderSection3.Name = "groupHeaderSection3"
        Me.groupHeaderSection3.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.groupHeaderSection3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'TextBox52
        '
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.009474819526076317R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00019916957535315305R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(16.099899291992188R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3998996615409851R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox52.Style.Color = System.Drawing.Color.White
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox52.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "SE PRETENDER MUDAR DE ESCOLA, INDIQUE QUAL PRETENDE FREQUENTAR, POR ORDEM DE PRE" & _
    "FERÊNCIA"
        '
        'subReportMudancaEscola
        '
        Me.subReportMudancaEscola.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02645833231508732R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6354182362556458R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.subReportMudancaEscola.Name = "subReportMudancaEscola"
        instanceReportSource11.ReportDocument = Nothing
        Me.subReportMudancaEscola.ReportSource = instanceReportSource11
        Me.subReportMudancaEscola.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.920114517211914R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.9999986886978149R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'groupFooterSection4
        '
        Me.groupFooterSection4.Height = New Telerik.Reporting.Drawing.Unit(0.5999999642372131R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupFooterSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.subBoletimVacinas})
        Me.groupFooterSection4.Name = "groupFooterSection4"
        Me.groupFooterSection4.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.groupFooterSection4.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.groupFooterSection4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.groupFooterSection4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'subBoletimVacinas
        '
        Me.subBoletimVacinas.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.subBoletimVacinas.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.subBoletimVacinas.Name = "subBoletimVacinas"
        instanceReportSource12.ReportDocument = Nothing
        Me.subBoletimVacinas.ReportSource = instanceReportSource12
        Me.subBoletimVacinas.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.999998092651367R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5999999642372131R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'groupHeaderSection4
        '
        formattingRule15.Filters.Add(New Telerik.Reporting.Filter("= Fields.SextoAno", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule15.Filters.Add(New Telerik.Reporting.Filter("= Fields.OitavoAno", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule15.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraLE", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule15.Style.Visible = False
        Me.groupHeaderSection4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule15})
        Me.groupHeaderSection4.Height = New Telerik.Reporting.Drawing.Unit(0.8000004291534424R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupHeaderSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Panel3})
        Me.groupHeaderSection4.Name = "groupHeaderSection4"
        '
        'groupFooterSection5
        '
        formattingRule16.Filters.Add(New Telerik.Reporting.Filter("= Fields.SuprimeAEC", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule16.Style.Visible = False
        Me.groupFooterSection5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule16})
        Me.groupFooterSection5.Height = New Telerik.Reporting.Drawing.Unit(0.23999999463558197R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.groupFooterSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox37, TextBox36, TextBox32, TextBox76, TextBox79, TextBox24, TextBox1})
        Me.groupFooterSection5.Name = "groupFooterSection5"
        Me.groupFooterSection5.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.groupFooterSection5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.groupFooterSection5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'groupHeaderSection5
        '
        formattingRule17.Filters.Add(New Telerik.Reporting.Filter("= Fields.SextoAno", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule17.Style.Visible = False
        Me.groupHeaderSection5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule17})
        Me.groupHeaderSection5.Height = New Telerik.Reporting.Drawing.Unit(1.2001996040344238R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupHeaderSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2})
        Me.groupHeaderSection5.Name = "groupHeaderSection5"
        '
        'Table2
        '
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(18.94657325744629R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(1.2000010013580322R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.Table2.Body.SetCellContent(0, 0, Me.Panel6)
        tableGroup1.Name = "tableGroup1"
        Me.Table2.ColumnGroups.Add(tableGroup1)
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel6})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00019863128545694053R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Table2.Name = "Table2"
        detailTableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup1.Name = "detailTableGroup1"
        Me.Table2.RowGroups.Add(detailTableGroup1)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.94657325744629R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.2000010013580322R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'Panel6
        '
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.CheckBox4, Me.CheckBox3, Me.CheckBox2, Me.CheckBox1, Me.TextBox30})
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.94657325744629R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.2000010013580322R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Panel6.StyleName = ""
        '
        'CheckBox4
        '
        Me.CheckBox4.CanGrow = False
        Me.CheckBox4.CanShrink = False
        Me.CheckBox4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox4.CheckedImage = My.Resources.Resources.preenchido
        Me.CheckBox4.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.969374656677246R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5821834206581116R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5476691722869873R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.CheckBox4.Style.Color = System.Drawing.Color.Gray
        Me.CheckBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.CheckBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.CheckBox4.Text = "Alemão"
        Me.CheckBox4.UncheckedImage = My.Resources.Resources.vazio
        Me.CheckBox4.Value = "=Fields.Alemao"
        '
        'CheckBox3
        '
        Me.CheckBox3.CanGrow = False
        Me.CheckBox3.CanShrink = False
        Me.CheckBox3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox3.CheckedImage = My.Resources.Resources.preenchido
        Me.CheckBox3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.297083377838135R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5821834206581116R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7999998331069946R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.CheckBox3.Style.Color = System.Drawing.Color.Gray
        Me.CheckBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.CheckBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.CheckBox3.Text = "Espanhol"
        Me.CheckBox3.UncheckedImage = My.Resources.Resources.vazio
        Me.CheckBox3.Value = "=Fields.Espanhol"
        '
        'CheckBox2
        '
        Me.CheckBox2.CanGrow = False
        Me.CheckBox2.CanShrink = False
        Me.CheckBox2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox2.CheckedImage = My.Resources.Resources.preenchido
        Me.CheckBox2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.8893749713897705R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5821834206581116R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.6200000047683716R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.CheckBox2.Style.Color = System.Drawing.Color.Gray
        Me.CheckBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.CheckBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.CheckBox2.Text = "Francês"
        Me.CheckBox2.UncheckedImage = My.Resources.Resources.vazio
        Me.CheckBox2.Value = "=Fields.Frances"
        '
        'CheckBox1
        '
        Me.CheckBox1.CanGrow = False
        Me.CheckBox1.CanShrink = False
        Me.CheckBox1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox1.CheckedImage = My.Resources.Resources.preenchido
        Me.CheckBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.2964582443237305R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5821834206581116R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.6200000047683716R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.CheckBox1.Style.Color = System.Drawing.Color.Gray
        Me.CheckBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.CheckBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.CheckBox1.Text = "Inglês"
        Me.CheckBox1.UncheckedImage = My.Resources.Resources.vazio
        Me.CheckBox1.Value = "=Fields.Ingles"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(12.591360092163086R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.0R, Telerik.Reporting.Drawing.UnitType.Mm))
        Me.TextBox30.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox30.Style.Color = System.Drawing.Color.Navy
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "Em caso de transição, terá que selecionar uma das seguintes disciplinas (Língua Es" & _
    "trangeira II):"
        '
        'groupFooterSection10
        '
        Me.groupFooterSection10.Height = New Telerik.Reporting.Drawing.Unit(0.664580762386322R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupFooterSection10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.subEnsinoArticulado})
        Me.groupFooterSection10.Name = "groupFooterSection10"
        '
        'subEnsinoArticulado
        '
        Me.subEnsinoArticulado.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.subEnsinoArticulado.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.subEnsinoArticulado.Name = "subEnsinoArticulado"
        instanceReportSource13.ReportDocument = Nothing
        Me.subEnsinoArticulado.ReportSource = instanceReportSource13
        Me.subEnsinoArticulado.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.999998092651367R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.664580762386322R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'groupHeaderSection11
        '
        Me.groupHeaderSection11.Height = New Telerik.Reporting.Drawing.Unit(0.13229171931743622R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupHeaderSection11.Name = "groupHeaderSection11"
        Me.groupHeaderSection11.Style.Visible = False
        '
        'TextBox60
        '
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.000003457069397R, Telerik.Reporting.Drawing.UnitType.Mm))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.6782326698303223R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3998996615409851R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox60.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox60.Style.Color = System.Drawing.Color.White
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox60.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox60.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "OUTROS DADOS"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(6.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {txt_NumeroAluno, TextBox4, TextBox3, TextBox2, txt_anoEscolar, txt_Turma, TextBox8, txt_numProcesso, txt_comentariosCabecalho, TextBox114, TextBox122, PB_Fotografia, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.pbLogoCentral, Me.Shape2, Me.Shape1, Me.txtNomeEscola, TextBox38, TextBox39})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.73729133605957R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000003576278687R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.809999942779541R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.4600000381469727R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.3968749940395355R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000003576278687R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.809999942779541R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.4600000381469727R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.572500228881836R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000003576278687R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7400000095367432R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.4600000381469727R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.622499704360962R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(19.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.13229165971279144R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.4902079105377197R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(19.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.13229165971279144R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.9874999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.999799728393555R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox60})
        Me.detail.Name = "detail"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(2.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Shape5, Me.txtMoradaEscola, Me.txtIDRelatorio, Me.txtEmailEscola, Me.txtFaxEscola, Me.txtTelfEscola, Me.txt_Impressao, Me.txtData})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtMoradaEscola.CanShrink = True
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.000200271606445R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.21166665852069855R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(11.02136516571045R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.8001973628997803R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtMoradaEscola.TextWrap = False
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtIDRelatorio.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Id"))
        Me.txtIDRelatorio.CanShrink = True
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.21166615188121796R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Bold = False
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.TextWrap = False
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.936149597167969R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0120606422424316R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(10.042083740234375R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtEmailEscola.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.TextWrap = False
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.036564826965332R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6118636727333069R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.941767454147339R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFaxEscola.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.TextWrap = False
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtTelfEscola.CanShrink = True
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.036247253417969R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.21166600286960602R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.9420835971832275R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTelfEscola.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.TextWrap = False
        '
        'txt_Impressao
        '
        Me.txt_Impressao.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.011257926002144814R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.012061357498169R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txt_Impressao.Name = "txt_Impressao"
        Me.txt_Impressao.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.9997998476028442R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999987244606018R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txt_Impressao.Style.Color = System.Drawing.Color.Gray
        Me.txt_Impressao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Impressao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Impressao.Value = "Impresso em:"
        '
        'txtData
        '
        Me.txtData.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.0112578868865967R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.012061357498169R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtData.Name = "txtData"
        Me.txtData.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.705833435058594R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999815821647644R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtData.Style.Color = System.Drawing.Color.Gray
        Me.txtData.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtData.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtData.Value = ""
        '
        'TextBox123
        '
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0902082920074463R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3997996747493744R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(EB017.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'EB017
        '
        Me.DataSource = Me.ObjectDataSource1
        group.GroupFooter = Me.groupFooterSection
        group.GroupHeader = Me.groupHeaderSection
        group.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group.Name = "group"
        group6.GroupFooter = Me.groupToWhitePage
        group6.GroupHeader = groupHeaderSection6
        group6.Name = "group6"
        group9.GroupFooter = Me.groupFooterSection8
        group9.GroupHeader = Me.groupHeaderSection9
        group9.Name = "group9"
        group10.GroupFooter = Me.groupFooterSection9
        group10.GroupHeader = Me.groupHeaderSection10
        group10.Name = "group10"
        group1.GroupFooter = Me.groupFooterSection1
        group1.GroupHeader = Me.groupHeaderSection1
        group1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group1.Name = "group1"
        group2.GroupFooter = Me.groupFooterSection2
        group2.GroupHeader = Me.groupHeaderSection2
        group2.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group2.Name = "group2"
        group8.GroupFooter = groupFooterSection7
        group8.GroupHeader = Me.groupHeaderSection8
        group8.Name = "group8"
        group3.GroupFooter = Me.groupFooterSection3
        group3.GroupHeader = Me.groupHeaderSection3
        group3.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group3.Name = "group3"
        group4.GroupFooter = Me.groupFooterSection4
        group4.GroupHeader = Me.groupHeaderSection4
        group4.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group4.Name = "group4"
        group5.GroupFooter = Me.groupFooterSection5
        group5.GroupHeader = Me.groupHeaderSection5
        group5.Name = "group5"
        group7.GroupFooter = groupFooterSection6
        group7.GroupHeader = groupHeaderSection7
        group7.Name = "group7"
        group11.GroupFooter = Me.groupFooterSection10
        group11.GroupHeader = Me.groupHeaderSection11
        group11.Name = "group11"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group, group6, group9, group10, group1, group2, group8, group3, group4, group5, group7, group11})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, groupHeaderSection6, Me.groupToWhitePage, Me.groupHeaderSection9, Me.groupFooterSection8, Me.groupHeaderSection10, Me.groupFooterSection9, Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection2, Me.groupFooterSection2, Me.groupHeaderSection8, groupFooterSection7, Me.groupHeaderSection3, Me.groupFooterSection3, Me.groupHeaderSection4, Me.groupFooterSection4, Me.groupHeaderSection5, Me.groupFooterSection5, groupHeaderSection7, groupFooterSection6, Me.groupHeaderSection11, Me.groupFooterSection10, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "BoletimRenovacaoMatricula"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(New Telerik.Reporting.Drawing.Unit(10R, Telerik.Reporting.Drawing.UnitType.Mm), New Telerik.Reporting.Drawing.Unit(10R, Telerik.Reporting.Drawing.UnitType.Mm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule11.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule11.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule11.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule11})
        Me.Width = New Telerik.Reporting.Drawing.Unit(18.999998092651367R, Telerik.Reporting.Drawing.UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
