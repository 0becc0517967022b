Partial Class P13
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(P13))
        Dim FormattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection
        Me.TextBox47 = New Telerik.Reporting.TextBox
        Me.txtNumProcesso = New Telerik.Reporting.HtmlTextBox
        Me.GroupFooterSection2 = New Telerik.Reporting.GroupFooterSection
        Me.TextBox51 = New Telerik.Reporting.TextBox
        Me.txtCargoDireccao2 = New Telerik.Reporting.TextBox
        Me.TextBox56 = New Telerik.Reporting.TextBox
        Me.GroupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection
        Me.TextBox50 = New Telerik.Reporting.TextBox
        Me.HtmlTextBox4 = New Telerik.Reporting.HtmlTextBox
        Me.Panel4 = New Telerik.Reporting.Panel
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox
        Me.Panel5 = New Telerik.Reporting.Panel
        Me.HtmlTextBox5 = New Telerik.Reporting.HtmlTextBox
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection
        Me.txtNomeCursoAnoInicioFim = New Telerik.Reporting.TextBox
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox
        Me.txtNomeEscola = New Telerik.Reporting.TextBox
        Me.Shape1 = New Telerik.Reporting.Shape
        Me.Shape2 = New Telerik.Reporting.Shape
        Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox
        Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox
        Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox
        Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox
        Me.detail = New Telerik.Reporting.DetailSection
        Me.TextBox53 = New Telerik.Reporting.TextBox
        Me.TextBox54 = New Telerik.Reporting.TextBox
        Me.Panel6 = New Telerik.Reporting.Panel
        Me.TextBox1 = New Telerik.Reporting.TextBox
        Me.Panel7 = New Telerik.Reporting.Panel
        Me.TextBox55 = New Telerik.Reporting.TextBox
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection
        Me.TextBox78 = New Telerik.Reporting.TextBox
        Me.TextBox79 = New Telerik.Reporting.TextBox
        Me.txtEmpresa = New Telerik.Reporting.TextBox
        Me.txtNomeMod = New Telerik.Reporting.TextBox
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox
        Me.TextBox80 = New Telerik.Reporting.TextBox
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection
        Me.Panel1 = New Telerik.Reporting.Panel
        Me.TextBox3 = New Telerik.Reporting.TextBox
        Me.txtNome = New Telerik.Reporting.TextBox
        Me.txtDataNascimento = New Telerik.Reporting.TextBox
        Me.TextBox6 = New Telerik.Reporting.TextBox
        Me.TextBox7 = New Telerik.Reporting.TextBox
        Me.txtTipoIdentificacao = New Telerik.Reporting.TextBox
        Me.txtNumIdentificacao = New Telerik.Reporting.TextBox
        Me.TextBox10 = New Telerik.Reporting.TextBox
        Me.TextBox11 = New Telerik.Reporting.TextBox
        Me.txtFreguesia = New Telerik.Reporting.TextBox
        Me.txtConcelho = New Telerik.Reporting.TextBox
        Me.TextBox14 = New Telerik.Reporting.TextBox
        Me.txtFiliacao = New Telerik.Reporting.HtmlTextBox
        Me.TextBox2 = New Telerik.Reporting.TextBox
        Me.txtNomeCurso = New Telerik.Reporting.TextBox
        Me.txtTituloRelatorio = New Telerik.Reporting.TextBox
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection
        Me.Panel2 = New Telerik.Reporting.Panel
        Me.TextBox16 = New Telerik.Reporting.TextBox
        Me.TextBox17 = New Telerik.Reporting.TextBox
        Me.txtIdentiFCT = New Telerik.Reporting.TextBox
        Me.txtDataFCT = New Telerik.Reporting.TextBox
        Me.TextBox20 = New Telerik.Reporting.TextBox
        Me.txtClassFinalFCT = New Telerik.Reporting.TextBox
        Me.TextBox22 = New Telerik.Reporting.TextBox
        Me.TextBox23 = New Telerik.Reporting.TextBox
        Me.TextBox24 = New Telerik.Reporting.TextBox
        Me.txtCargoDireccao = New Telerik.Reporting.TextBox
        Me.TextBox26 = New Telerik.Reporting.TextBox
        Me.Panel3 = New Telerik.Reporting.Panel
        Me.TextBox27 = New Telerik.Reporting.TextBox
        Me.TextBox28 = New Telerik.Reporting.TextBox
        Me.txtIdentifPAT = New Telerik.Reporting.TextBox
        Me.txtDataPAT = New Telerik.Reporting.TextBox
        Me.TextBox31 = New Telerik.Reporting.TextBox
        Me.txtClassFinalPAT = New Telerik.Reporting.TextBox
        Me.TextBox33 = New Telerik.Reporting.TextBox
        Me.TextBox34 = New Telerik.Reporting.TextBox
        Me.TextBox35 = New Telerik.Reporting.TextBox
        Me.txtCargoDireccao3 = New Telerik.Reporting.TextBox
        Me.TextBox37 = New Telerik.Reporting.TextBox
        Me.TextBox38 = New Telerik.Reporting.TextBox
        Me.TextBox39 = New Telerik.Reporting.TextBox
        Me.TextBox40 = New Telerik.Reporting.TextBox
        Me.TextBox41 = New Telerik.Reporting.TextBox
        Me.TextBox42 = New Telerik.Reporting.TextBox
        Me.TextBox43 = New Telerik.Reporting.TextBox
        Me.txtCargoDireccaoFinal = New Telerik.Reporting.TextBox
        Me.txtTextoFinal = New Telerik.Reporting.HtmlTextBox
        Me.TextBox4 = New Telerik.Reporting.TextBox
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'GroupFooterSection1
        '
        Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229167461395264)
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        Me.GroupFooterSection1.Style.Visible = False
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5999988913536072)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox47, Me.txtNumProcesso})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.GroupHeaderSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.GroupHeaderSection1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox47
        '
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.04996626451611519))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.043047904968262), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox47.Style.Color = System.Drawing.Color.Navy
        Me.TextBox47.Style.Font.Bold = False
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = "= Fields.Data.NomeAluno"
        '
        'txtNumProcesso
        '
        Me.txtNumProcesso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.04375171661377), Telerik.Reporting.Drawing.Unit.Cm(0.04996626451611519))
        Me.txtNumProcesso.Name = "txtNumProcesso"
        Me.txtNumProcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.956247806549072), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.txtNumProcesso.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNumProcesso.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.txtNumProcesso.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.txtNumProcesso.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.txtNumProcesso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtNumProcesso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtNumProcesso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso.Value = "<font color=""Gray"">N.º Processo: </font><font color=""Navy"">{Fields.Data.NumProc" & _
            "esso}</font>"
        '
        'GroupFooterSection2
        '
        Me.GroupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(1.3999992609024048)
        Me.GroupFooterSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox51, Me.txtCargoDireccao2, Me.TextBox56})
        Me.GroupFooterSection2.Name = "GroupFooterSection2"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.102291107177734), Telerik.Reporting.Drawing.Unit.Cm(0.7000008821487427))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.799800395965576), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox51.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox51.Style.Color = System.Drawing.Color.Black
        Me.TextBox51.Style.Font.Bold = False
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.Value = ""
        '
        'txtCargoDireccao2
        '
        Me.txtCargoDireccao2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.102291107177734), Telerik.Reporting.Drawing.Unit.Cm(0.1972925364971161))
        Me.txtCargoDireccao2.Name = "txtCargoDireccao2"
        Me.txtCargoDireccao2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.799800395965576), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.txtCargoDireccao2.Style.Color = System.Drawing.Color.Black
        Me.txtCargoDireccao2.Style.Font.Bold = False
        Me.txtCargoDireccao2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtCargoDireccao2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCargoDireccao2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCargoDireccao2.Value = ""
        '
        'TextBox56
        '
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.10583332926034927), Telerik.Reporting.Drawing.Unit.Cm(0.1972925364971161))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.394166946411133), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox56.Style.Color = System.Drawing.Color.Gray
        Me.TextBox56.Style.Font.Bold = True
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.Value = "Classificação Final: {Fields.Data.ClassificacaoFinal} valores"
        '
        'GroupHeaderSection2
        '
        Me.GroupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343)
        Me.GroupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox50, Me.HtmlTextBox4, Me.Panel4, Me.Panel5})
        Me.GroupHeaderSection2.Name = "GroupHeaderSection2"
        Me.GroupHeaderSection2.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GroupHeaderSection2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.GroupHeaderSection2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.GroupHeaderSection2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        '
        'TextBox50
        '
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.5!), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox50.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox50.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox50.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox50.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox50.Style.Color = System.Drawing.Color.Black
        Me.TextBox50.Style.Font.Bold = True
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.Value = "= Fields.Data.Disciplina"
        '
        'HtmlTextBox4
        '
        Me.HtmlTextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.500200271606445), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.HtmlTextBox4.Name = "HtmlTextBox4"
        Me.HtmlTextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5428481101989746), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.HtmlTextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.HtmlTextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.HtmlTextBox4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.HtmlTextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox4.Value = resources.GetString("HtmlTextBox4.Value")
        '
        'Panel4
        '
        Me.Panel4.Docking = Telerik.Reporting.DockingStyle.Right
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox1})
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.40030288696289), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5998001098632812), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        '
        'HtmlTextBox1
        '
        Me.HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5998003482818604), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.HtmlTextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.HtmlTextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.HtmlTextBox1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.HtmlTextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.HtmlTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.HtmlTextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox1.Value = "Rubrica"
        '
        'Panel5
        '
        Me.Panel5.Docking = Telerik.Reporting.DockingStyle.Right
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox5})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.043549537658691), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.35675311088562), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        '
        'HtmlTextBox5
        '
        Me.HtmlTextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.HtmlTextBox5.Name = "HtmlTextBox5"
        Me.HtmlTextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.35675311088562), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.HtmlTextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.HtmlTextBox5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.HtmlTextBox5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.HtmlTextBox5.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.HtmlTextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.HtmlTextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox5.Value = resources.GetString("HtmlTextBox5.Value")
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.5999999046325684)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeCursoAnoInicioFim, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.txtNomeEscola, Me.Shape1, Me.Shape2, Me.pbLogoMinEducacao, Me.pbLogoSoMinTrabalho, Me.pbLogoSoMinEducacao, Me.pbLogoMinTrabalho})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeCursoAnoInicioFim
        '
        Me.txtNomeCursoAnoInicioFim.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(2.490208148956299))
        Me.txtNomeCursoAnoInicioFim.Name = "txtNomeCursoAnoInicioFim"
        Me.txtNomeCursoAnoInicioFim.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.txtNomeCursoAnoInicioFim.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeCursoAnoInicioFim.Style.Font.Bold = False
        Me.txtNomeCursoAnoInicioFim.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0!)
        Me.txtNomeCursoAnoInicioFim.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeCursoAnoInicioFim.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeCursoAnoInicioFim.Value = ""
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.880416870117188), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(1.987499713897705))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0!)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(3.1516666412353516))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0!), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Green
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5!)
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(3.2839584350585938))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0!), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Navy
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        '
        'pbLogoMinEducacao
        '
        Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.524999618530273), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929))
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284))
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoSoMinTrabalho
        '
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.778749942779541), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoSoMinEducacao
        '
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.778749942779541), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoMinTrabalho
        '
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.873749732971191), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5002004504203796)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox53, Me.TextBox54, Me.Panel6, Me.Panel7})
        Me.detail.Name = "detail"
        FormattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule4.Style.Color = System.Drawing.Color.Gray
        Me.TextBox53.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule4})
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.5!), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox53.Style.Color = System.Drawing.Color.Black
        Me.TextBox53.Style.Font.Bold = False
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.Value = "= Fields.Data.DesignacaoModulo"
        FormattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule5.Style.Color = System.Drawing.Color.Gray
        Me.TextBox54.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5})
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.500200271606445), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.542849063873291), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox54.Style.Color = System.Drawing.Color.Black
        Me.TextBox54.Style.Font.Bold = False
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = "= Fields.Data.Classificacao"
        '
        'Panel6
        '
        Me.Panel6.Docking = Telerik.Reporting.DockingStyle.Right
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1})
        Me.Panel6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.400503158569336), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5995991230010986), Telerik.Reporting.Drawing.Unit.Cm(0.5002004504203796))
        '
        'TextBox1
        '
        FormattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule7.Style.Color = System.Drawing.Color.Gray
        Me.TextBox1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule7})
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5995993614196777), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox1.Style.Color = System.Drawing.Color.Black
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.TextBox1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = " "
        '
        'Panel7
        '
        Me.Panel7.Docking = Telerik.Reporting.DockingStyle.Right
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox55})
        Me.Panel7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.043750762939453), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.35675311088562), Telerik.Reporting.Drawing.Unit.Cm(0.5002004504203796))
        '
        'TextBox55
        '
        Me.TextBox55.CanGrow = False
        Me.TextBox55.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5})
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3567521572113037), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox55.Style.Color = System.Drawing.Color.Black
        Me.TextBox55.Style.Font.Bold = False
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.Value = "= Fields.Data.Data"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.100097894668579)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox78, Me.TextBox79, Me.txtEmpresa, Me.txtNomeMod, Me.pbLogoRodape, Me.txtEscolaLicenciada, Me.TextBox80, Me.TextBox4})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pageFooterSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        '
        'TextBox78
        '
        Me.TextBox78.Anchoring = CType((((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom) _
                    Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.TextBox78.Format = "{0:t}"
        Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.880619049072266), Telerik.Reporting.Drawing.Unit.Cm(0.8028062582015991))
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1194863319396973), Telerik.Reporting.Drawing.Unit.Cm(0.4322945773601532))
        Me.TextBox78.Style.Font.Name = "Tahoma"
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0!)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Style.Visible = False
        Me.TextBox78.Value = "= Now()"
        '
        'TextBox79
        '
        Me.TextBox79.Anchoring = CType((((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom) _
                    Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        FormattingRule8.Filters.Add(New Telerik.Reporting.Filter("= IIF(PageNumber = PageCount, True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule8.Style.Visible = False
        Me.TextBox79.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8})
        Me.TextBox79.Format = "{0:d}"
        Me.TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.880619049072266), Telerik.Reporting.Drawing.Unit.Cm(0.27363961935043335))
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1194863319396973), Telerik.Reporting.Drawing.Unit.Cm(0.4322945773601532))
        Me.TextBox79.Style.Font.Name = "Tahoma"
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0!)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.Style.Visible = False
        Me.TextBox79.Value = "= Now()"
        '
        'txtEmpresa
        '
        Me.txtEmpresa.Anchoring = CType((((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom) _
                    Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.10583332926034927), Telerik.Reporting.Drawing.Unit.Cm(0.749889612197876))
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.600102424621582), Telerik.Reporting.Drawing.Unit.Cm(0.4322945773601532))
        Me.txtEmpresa.Style.Font.Name = "Tahoma"
        Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmpresa.Value = ""
        '
        'txtNomeMod
        '
        Me.txtNomeMod.Anchoring = CType((((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom) _
                    Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.10583332926034927), Telerik.Reporting.Drawing.Unit.Cm(0.27363961935043335))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.600002288818359), Telerik.Reporting.Drawing.Unit.Cm(0.4322945773601532))
        Me.txtNomeMod.Style.Font.Name = "Tahoma"
        Me.txtNomeMod.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0!)
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMod.Value = ""
        '
        'pbLogoRodape
        '
        Me.pbLogoRodape.Anchoring = CType((((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom) _
                    Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.620203495025635), Telerik.Reporting.Drawing.Unit.Cm(0.3000979423522949))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.300102710723877), Telerik.Reporting.Drawing.Unit.Cm(0.982294499874115))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtEscolaLicenciada
        '
        Me.txtEscolaLicenciada.Anchoring = CType((((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom) _
                    Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.10583332926034927), Telerik.Reporting.Drawing.Unit.Cm(1.2525979280471802))
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.600102424621582), Telerik.Reporting.Drawing.Unit.Cm(0.4322945773601532))
        Me.txtEscolaLicenciada.Style.Font.Name = "Tahoma"
        Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscolaLicenciada.Value = ""
        '
        'TextBox80
        '
        Me.TextBox80.Anchoring = CType((((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom) _
                    Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.TextBox80.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.393536567687988), Telerik.Reporting.Drawing.Unit.Cm(0.27363961935043335))
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.457085371017456), Telerik.Reporting.Drawing.Unit.Cm(0.4322945773601532))
        Me.TextBox80.Style.Font.Name = "Tahoma"
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0!)
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Style.Visible = False
        Me.TextBox80.Value = "Impresso em:"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.100000381469727)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.txtTituloRelatorio})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.txtNome, Me.txtDataNascimento, Me.TextBox6, Me.TextBox7, Me.txtTipoIdentificacao, Me.txtNumIdentificacao, Me.TextBox10, Me.TextBox11, Me.txtFreguesia, Me.txtConcelho, Me.TextBox14, Me.txtFiliacao, Me.TextBox2, Me.txtNomeCurso})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0001000221527647227), Telerik.Reporting.Drawing.Unit.Cm(0.30000025033950806))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999698638916016), Telerik.Reporting.Drawing.Unit.Cm(3.4000003337860107))
        Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.09989992529153824), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3000001907348633), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox3.Style.Color = System.Drawing.Color.Gray
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Nome:"
        '
        'txtNome
        '
        Me.txtNome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4001002311706543), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388))
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.599498748779297), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.txtNome.Style.Color = System.Drawing.Color.Black
        Me.txtNome.Style.Font.Bold = True
        Me.txtNome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNome.Value = ""
        '
        'txtDataNascimento
        '
        Me.txtDataNascimento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0001001358032227), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929))
        Me.txtDataNascimento.Name = "txtDataNascimento"
        Me.txtDataNascimento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499799966812134), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.txtDataNascimento.Style.Color = System.Drawing.Color.Black
        Me.txtDataNascimento.Style.Font.Bold = False
        Me.txtDataNascimento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtDataNascimento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDataNascimento.Value = ""
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9998998641967773), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox6.Style.Color = System.Drawing.Color.Gray
        Me.TextBox6.Style.Font.Bold = False
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "Data de Nascimento:"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.8526082038879395), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2472920417785645), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox7.Style.Color = System.Drawing.Color.Gray
        Me.TextBox7.Style.Font.Bold = False
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Tipo ID:"
        '
        'txtTipoIdentificacao
        '
        Me.txtTipoIdentificacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.10010051727295), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929))
        Me.txtTipoIdentificacao.Name = "txtTipoIdentificacao"
        Me.txtTipoIdentificacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499799966812134), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.txtTipoIdentificacao.Style.Color = System.Drawing.Color.Black
        Me.txtTipoIdentificacao.Style.Font.Bold = False
        Me.txtTipoIdentificacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtTipoIdentificacao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTipoIdentificacao.Value = ""
        '
        'txtNumIdentificacao
        '
        Me.txtNumIdentificacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.900100708007812), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929))
        Me.txtNumIdentificacao.Name = "txtNumIdentificacao"
        Me.txtNumIdentificacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499799966812134), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.txtNumIdentificacao.Style.Color = System.Drawing.Color.Black
        Me.txtNumIdentificacao.Style.Font.Bold = False
        Me.txtNumIdentificacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtNumIdentificacao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumIdentificacao.Value = ""
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.89989948272705), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000009536743164), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox10.Style.Color = System.Drawing.Color.Gray
        Me.TextBox10.Style.Font.Bold = False
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "Nº ID:"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0093052793536117E-07), Telerik.Reporting.Drawing.Unit.Cm(2.000000238418579))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2998998165130615), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox11.Style.Color = System.Drawing.Color.Gray
        Me.TextBox11.Style.Font.Bold = False
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "Natural da freguesia de:"
        '
        'txtFreguesia
        '
        Me.txtFreguesia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.300100088119507), Telerik.Reporting.Drawing.Unit.Cm(2.000000238418579))
        Me.txtFreguesia.Name = "txtFreguesia"
        Me.txtFreguesia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.4997992515563965), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.txtFreguesia.Style.Color = System.Drawing.Color.Black
        Me.txtFreguesia.Style.Font.Bold = False
        Me.txtFreguesia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtFreguesia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFreguesia.Value = ""
        '
        'txtConcelho
        '
        Me.txtConcelho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.619166374206543), Telerik.Reporting.Drawing.Unit.Cm(2.000000238418579))
        Me.txtConcelho.Name = "txtConcelho"
        Me.txtConcelho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.799800395965576), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.txtConcelho.Style.Color = System.Drawing.Color.Black
        Me.txtConcelho.Style.Font.Bold = False
        Me.txtConcelho.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtConcelho.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtConcelho.Value = ""
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.138132095336914), Telerik.Reporting.Drawing.Unit.Cm(2.000000238418579))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4808337688446045), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox14.Style.Color = System.Drawing.Color.Gray
        Me.TextBox14.Style.Font.Bold = False
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "Concelho:"
        '
        'txtFiliacao
        '
        Me.txtFiliacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(1.3923611640930176))
        Me.txtFiliacao.Name = "txtFiliacao"
        Me.txtFiliacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999902725219727), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.txtFiliacao.Style.Color = System.Drawing.Color.Gray
        Me.txtFiliacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtFiliacao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFiliacao.Value = ""
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(2.6000003814697266))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.89989948272705), Telerik.Reporting.Drawing.Unit.Cm(0.6999992728233337))
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "Obteve as seguintes classificações nas Disciplinas/Módulos do Curso Profissional "& _
            "de:"
        '
        'txtNomeCurso
        '
        Me.txtNomeCurso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.900099754333496), Telerik.Reporting.Drawing.Unit.Cm(2.6000003814697266))
        Me.txtNomeCurso.Name = "txtNomeCurso"
        Me.txtNomeCurso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.099298477172852), Telerik.Reporting.Drawing.Unit.Cm(0.6999992728233337))
        Me.txtNomeCurso.Style.Font.Bold = True
        Me.txtNomeCurso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtNomeCurso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeCurso.Value = ""
        '
        'txtTituloRelatorio
        '
        Me.txtTituloRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(4.299999713897705))
        Me.txtTituloRelatorio.Name = "txtTituloRelatorio"
        Me.txtTituloRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999698638916016), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027))
        Me.txtTituloRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtTituloRelatorio.Style.Font.Bold = True
        Me.txtTituloRelatorio.Style.Font.Name = "Tahoma"
        Me.txtTituloRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0!)
        Me.txtTituloRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloRelatorio.TextWrap = True
        Me.txtTituloRelatorio.Value = ""
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Profissional.P13.Source)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(22.76750946044922)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2, Me.Panel3, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.txtCargoDireccaoFinal, Me.txtTextoFinal})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox16, Me.TextBox17, Me.txtIdentiFCT, Me.txtDataFCT, Me.TextBox20, Me.txtClassFinalFCT, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.txtCargoDireccao, Me.TextBox26})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99959945678711), Telerik.Reporting.Drawing.Unit.Cm(4.099998474121094))
        Me.Panel2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99949836730957), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox16.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0!)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "FORMAÇÃO EM CONTEXTO DE TRABALHO"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.9999986886978149))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6999999284744263), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox17.Style.Color = System.Drawing.Color.Gray
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "Empresa:"
        '
        'txtIdentiFCT
        '
        Me.txtIdentiFCT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.700199842453003), Telerik.Reporting.Drawing.Unit.Cm(0.9999986886978149))
        Me.txtIdentiFCT.Name = "txtIdentiFCT"
        Me.txtIdentiFCT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.299299240112305), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.txtIdentiFCT.Style.Color = System.Drawing.Color.Black
        Me.txtIdentiFCT.Style.Font.Bold = True
        Me.txtIdentiFCT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtIdentiFCT.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIdentiFCT.Value = ""
        '
        'txtDataFCT
        '
        Me.txtDataFCT.Format = "{0:d}"
        Me.txtDataFCT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.000199794769287), Telerik.Reporting.Drawing.Unit.Cm(2.399998903274536))
        Me.txtDataFCT.Name = "txtDataFCT"
        Me.txtDataFCT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.799800395965576), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.txtDataFCT.Style.Color = System.Drawing.Color.Black
        Me.txtDataFCT.Style.Font.Bold = False
        Me.txtDataFCT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtDataFCT.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDataFCT.Value = ""
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(2.399998903274536))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox20.Style.Color = System.Drawing.Color.Gray
        Me.TextBox20.Style.Font.Bold = False
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "Data:"
        '
        'txtClassFinalFCT
        '
        Me.txtClassFinalFCT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0002002716064453), Telerik.Reporting.Drawing.Unit.Cm(3.200200319290161))
        Me.txtClassFinalFCT.Name = "txtClassFinalFCT"
        Me.txtClassFinalFCT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.899799346923828), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.txtClassFinalFCT.Style.Color = System.Drawing.Color.Black
        Me.txtClassFinalFCT.Style.Font.Bold = True
        Me.txtClassFinalFCT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtClassFinalFCT.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtClassFinalFCT.Value = ""
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(3.200200319290161))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.999999761581421), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox22.Style.Color = System.Drawing.Color.Gray
        Me.TextBox22.Style.Font.Bold = True
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "Classificação Final:"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.810614585876465), Telerik.Reporting.Drawing.Unit.Cm(1.567707896232605))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.799800395965576), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox23.Style.Color = System.Drawing.Color.Black
        Me.TextBox23.Style.Font.Bold = False
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "Assinatura do(a) Professor(a)"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.810614585876465), Telerik.Reporting.Drawing.Unit.Cm(2.06790828704834))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.799800395965576), Telerik.Reporting.Drawing.Unit.Cm(0.4995986223220825))
        Me.TextBox24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox24.Style.Color = System.Drawing.Color.Black
        Me.TextBox24.Style.Font.Bold = False
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = ""
        '
        'txtCargoDireccao
        '
        Me.txtCargoDireccao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.810614585876465), Telerik.Reporting.Drawing.Unit.Cm(2.967707872390747))
        Me.txtCargoDireccao.Name = "txtCargoDireccao"
        Me.txtCargoDireccao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.799800395965576), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.txtCargoDireccao.Style.Color = System.Drawing.Color.Black
        Me.txtCargoDireccao.Style.Font.Bold = False
        Me.txtCargoDireccao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtCargoDireccao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCargoDireccao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCargoDireccao.Value = ""
        '
        'TextBox26
        '
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.810614585876465), Telerik.Reporting.Drawing.Unit.Cm(3.4679083824157715))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.799800395965576), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox26.Style.Color = System.Drawing.Color.Black
        Me.TextBox26.Style.Font.Bold = False
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = ""
        '
        'Panel3
        '
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox27, Me.TextBox28, Me.txtIdentifPAT, Me.txtDataPAT, Me.TextBox31, Me.txtClassFinalPAT, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.txtCargoDireccao3, Me.TextBox37})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(4.700000286102295))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99959945678711), Telerik.Reporting.Drawing.Unit.Cm(4.1035284996032715))
        Me.Panel3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99949836730957), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox27.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TextBox27.Style.Font.Bold = True
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox27.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0!)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "PROVA DE APTIDÃO PROFISSIONAL"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.9999986886978149))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6998000144958496), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox28.Style.Color = System.Drawing.Color.Gray
        Me.TextBox28.Style.Font.Bold = True
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "Identificação do Projeto:"
        '
        'txtIdentifPAT
        '
        Me.txtIdentifPAT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.700000047683716), Telerik.Reporting.Drawing.Unit.Cm(0.9999986886978149))
        Me.txtIdentifPAT.Name = "txtIdentifPAT"
        Me.txtIdentifPAT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.299498558044434), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.txtIdentifPAT.Style.Color = System.Drawing.Color.Black
        Me.txtIdentifPAT.Style.Font.Bold = True
        Me.txtIdentifPAT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtIdentifPAT.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIdentifPAT.Value = ""
        '
        'txtDataPAT
        '
        Me.txtDataPAT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.000199794769287), Telerik.Reporting.Drawing.Unit.Cm(2.399998903274536))
        Me.txtDataPAT.Name = "txtDataPAT"
        Me.txtDataPAT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.799800395965576), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.txtDataPAT.Style.Color = System.Drawing.Color.Black
        Me.txtDataPAT.Style.Font.Bold = False
        Me.txtDataPAT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtDataPAT.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDataPAT.Value = ""
        '
        'TextBox31
        '
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(2.399998903274536))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox31.Style.Color = System.Drawing.Color.Gray
        Me.TextBox31.Style.Font.Bold = False
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "Data:"
        '
        'txtClassFinalPAT
        '
        Me.txtClassFinalPAT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0002002716064453), Telerik.Reporting.Drawing.Unit.Cm(3.200200319290161))
        Me.txtClassFinalPAT.Name = "txtClassFinalPAT"
        Me.txtClassFinalPAT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.699799537658691), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.txtClassFinalPAT.Style.Color = System.Drawing.Color.Black
        Me.txtClassFinalPAT.Style.Font.Bold = True
        Me.txtClassFinalPAT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtClassFinalPAT.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtClassFinalPAT.Value = ""
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(3.200200319290161))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.999999761581421), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox33.Style.Color = System.Drawing.Color.Gray
        Me.TextBox33.Style.Font.Bold = True
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "Classificação Final:"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.810614585876465), Telerik.Reporting.Drawing.Unit.Cm(1.603329062461853))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.799800395965576), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox34.Style.Color = System.Drawing.Color.Black
        Me.TextBox34.Style.Font.Bold = False
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "Assinatura do(a) Professor(a)"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.810614585876465), Telerik.Reporting.Drawing.Unit.Cm(2.103529453277588))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.799800395965576), Telerik.Reporting.Drawing.Unit.Cm(0.4996018409729004))
        Me.TextBox35.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox35.Style.Color = System.Drawing.Color.Black
        Me.TextBox35.Style.Font.Bold = False
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = ""
        '
        'txtCargoDireccao3
        '
        Me.txtCargoDireccao3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.810614585876465), Telerik.Reporting.Drawing.Unit.Cm(3.0033276081085205))
        Me.txtCargoDireccao3.Name = "txtCargoDireccao3"
        Me.txtCargoDireccao3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.799800395965576), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.txtCargoDireccao3.Style.Color = System.Drawing.Color.Black
        Me.txtCargoDireccao3.Style.Font.Bold = False
        Me.txtCargoDireccao3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtCargoDireccao3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCargoDireccao3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCargoDireccao3.Value = ""
        '
        'TextBox37
        '
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.810614585876465), Telerik.Reporting.Drawing.Unit.Cm(3.503527879714966))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.799800395965576), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox37.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox37.Style.Color = System.Drawing.Color.Black
        Me.TextBox37.Style.Font.Bold = False
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = ""
        '
        'TextBox38
        '
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(9.100001335144043))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.126875162124634), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox38.Style.Color = System.Drawing.Color.Black
        Me.TextBox38.Style.Font.Bold = False
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "Observações"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(10.100001335144043))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99949836730957), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox39.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox39.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox39.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox39.Style.Color = System.Drawing.Color.Black
        Me.TextBox39.Style.Font.Bold = False
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = ""
        '
        'TextBox40
        '
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(10.600200653076172))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99949836730957), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox40.Style.Color = System.Drawing.Color.Black
        Me.TextBox40.Style.Font.Bold = False
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = ""
        '
        'TextBox41
        '
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417), Telerik.Reporting.Drawing.Unit.Cm(11.100400924682617))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.899497985839844), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox41.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox41.Style.Color = System.Drawing.Color.Black
        Me.TextBox41.Style.Font.Bold = False
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = ""
        '
        'TextBox42
        '
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(11.600601196289062))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99949836730957), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox42.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox42.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox42.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox42.Style.Color = System.Drawing.Color.Black
        Me.TextBox42.Style.Font.Bold = False
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = ""
        '
        'TextBox43
        '
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.267708778381348), Telerik.Reporting.Drawing.Unit.Cm(22.167509078979492))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0134663581848145), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox43.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox43.Style.Color = System.Drawing.Color.Black
        Me.TextBox43.Style.Font.Bold = False
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = ""
        '
        'txtCargoDireccaoFinal
        '
        Me.txtCargoDireccaoFinal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.267708778381348), Telerik.Reporting.Drawing.Unit.Cm(21.6648006439209))
        Me.txtCargoDireccaoFinal.Name = "txtCargoDireccaoFinal"
        Me.txtCargoDireccaoFinal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0134663581848145), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.txtCargoDireccaoFinal.Style.Color = System.Drawing.Color.Black
        Me.txtCargoDireccaoFinal.Style.Font.Bold = False
        Me.txtCargoDireccaoFinal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtCargoDireccaoFinal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCargoDireccaoFinal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCargoDireccaoFinal.Value = ""
        '
        'txtTextoFinal
        '
        Me.txtTextoFinal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(19.86563491821289))
        Me.txtTextoFinal.Name = "txtTextoFinal"
        Me.txtTextoFinal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.000001907348633), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.txtTextoFinal.Value = ""
        '
        'TextBox4
        '
        Me.TextBox4.Anchoring = CType((((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom) _
                    Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.393536567687988), Telerik.Reporting.Drawing.Unit.Cm(1.2525979280471802))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.606569766998291), Telerik.Reporting.Drawing.Unit.Cm(0.4322945773601532))
        Me.TextBox4.Style.Font.Name = "Tahoma"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0!)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Página {PageNumber} de {PageCount}"
        '
        'P13
        '
        Me.DataSource = Me.ObjectDataSource1
        Group1.GroupFooter = Me.GroupFooterSection1
        Group1.GroupHeader = Me.GroupHeaderSection1
        Group1.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Data.NomeAluno"))
        Group1.Name = "Group1"
        Group2.GroupFooter = Me.GroupFooterSection2
        Group2.GroupHeader = Me.GroupHeaderSection2
        Group2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Data.Disciplina"))
        Group2.Name = "Group2"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.GroupHeaderSection2, Me.GroupFooterSection2, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "RelatorioP13"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0!), Telerik.Reporting.Drawing.Unit.Mm(10.0!), Telerik.Reporting.Drawing.Unit.Mm(0.0!), Telerik.Reporting.Drawing.Unit.Mm(0.0!))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0!)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0!)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.000102996826172)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
