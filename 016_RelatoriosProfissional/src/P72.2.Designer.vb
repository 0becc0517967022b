Partial Public Class P72
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Required method for designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(P72))
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.txtAnoLetivo = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso = New Telerik.Reporting.TextBox()
        Me.txtSexo = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.txtDataNascimento = New Telerik.Reporting.TextBox()
        Me.txtAnoTurmaNumOrdem123 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.txtTelefoneAluno = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.txtTelemovelAluno = New Telerik.Reporting.TextBox()
        Me.txtEmailAluno = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.txtTipoIdent = New Telerik.Reporting.TextBox()
        Me.txtNumIdent = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.txtValidadeBI = New Telerik.Reporting.TextBox()
        Me.txtNaturalidadeAluno = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.NacionalidaeAluno = New Telerik.Reporting.TextBox()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.txtNifAluno = New Telerik.Reporting.TextBox()
        Me.txtSegSocialOuADSE = New Telerik.Reporting.TextBox()
        Me.txtNIB = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.txtNumBenefeciario = New Telerik.Reporting.TextBox()
        Me.txtSSaude = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.txtValidadeVacina = New Telerik.Reporting.TextBox()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.txtMoradaAluno = New Telerik.Reporting.TextBox()
        Me.txtCodPostalAluno = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.txtSubsidio = New Telerik.Reporting.TextBox()
        Me.txtNumAgregadoF = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.txtNecessidadesEspeciais = New Telerik.Reporting.TextBox()
        Me.Panel7 = New Telerik.Reporting.Panel()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.txtLinguaEstrangeiraI = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.txtLinguaEstrangeiraII = New Telerik.Reporting.TextBox()
        Me.Panel8 = New Telerik.Reporting.Panel()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.txtTemPC = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.txtTemNet = New Telerik.Reporting.TextBox()
        Me.txtNomeAluno = New Telerik.Reporting.TextBox()
        Me.Panel9 = New Telerik.Reporting.Panel()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.txtNomePai = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.txtNaturalidadePai = New Telerik.Reporting.TextBox()
        Me.txtNacionalidadePai = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.txtContactoPai = New Telerik.Reporting.TextBox()
        Me.txtFormacaoAcademicaPai = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.txtPaiProfissao = New Telerik.Reporting.TextBox()
        Me.txtSituacaoEmpregoPai = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.Panel10 = New Telerik.Reporting.Panel()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.txtSituacaoEmpregoMae = New Telerik.Reporting.TextBox()
        Me.txtProfissaoMae = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.txtFormacaoAcademicaMae = New Telerik.Reporting.TextBox()
        Me.txtContactoMae = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.txtNacionalidadeMae = New Telerik.Reporting.TextBox()
        Me.txtNaturalidadeMae = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.txtNomeMae = New Telerik.Reporting.TextBox()
        Me.Panel11 = New Telerik.Reporting.Panel()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.txtParentescoEENomeEE = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.txtNaturalidadeEE = New Telerik.Reporting.TextBox()
        Me.txtNacionalidaeEE = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.txtContactoEE = New Telerik.Reporting.TextBox()
        Me.txtFormacaoAcademicaEE = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.txtProfissaoEE = New Telerik.Reporting.TextBox()
        Me.txtSituacaoEMpregoEE = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.txtEmailEE = New Telerik.Reporting.TextBox()
        Me.txtMoradaEE = New Telerik.Reporting.TextBox()
        Me.txtCodPostalEE = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.TextBox101 = New Telerik.Reporting.TextBox()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.0999999046325684R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape2, Me.pbLogoMinEducacao, Me.pbLogoSoMinTrabalho, Me.pbLogoSoMinEducacao, Me.txtNomeEscola, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.pbLogoMinTrabalho, Me.Shape1, Me.HtmlTextBox1, Me.txtAnoLetivo})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Navy
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'pbLogoMinEducacao
        '
        Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.604374885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.58520835638046265R))
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.62999999523162842R))
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoSoMinTrabalho
        '
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.778749942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.58520835638046265R))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.62999999523162842R))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoSoMinEducacao
        '
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.778749942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.58520835638046265R))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.62999999523162842R))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.9874997138977051R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.880416870117188R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoMinTrabalho
        '
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.979583263397217R), Telerik.Reporting.Drawing.Unit.Cm(0.58520835638046265R))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.62999999523162842R))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.4677083492279053R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Green
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'HtmlTextBox1
        '
        Me.HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0004005432128906R), Telerik.Reporting.Drawing.Unit.Cm(3.0999999046325684R))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.HtmlTextBox1.Style.Color = System.Drawing.Color.Gray
        Me.HtmlTextBox1.Style.Font.Bold = True
        Me.HtmlTextBox1.Style.Font.Name = "Tahoma"
        Me.HtmlTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.HtmlTextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox1.Value = resources.GetString("HtmlTextBox1.Value")
        '
        'txtAnoLetivo
        '
        Me.txtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R), Telerik.Reporting.Drawing.Unit.Cm(3.0999999046325684R))
        Me.txtAnoLetivo.Name = "txtAnoLetivo"
        Me.txtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.txtAnoLetivo.Style.Font.Name = "Tahoma"
        Me.txtAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivo.Value = ""
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(23.700000762939453R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.txtNomeAluno, Me.Panel9, Me.Panel10, Me.Panel11, Me.PictureBox1})
        Me.detail.Name = "detail"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.txtNumProcesso, Me.txtSexo, Me.TextBox3, Me.TextBox4, Me.txtDataNascimento, Me.txtAnoTurmaNumOrdem123, Me.TextBox5, Me.Panel2, Me.Panel3, Me.Panel4, Me.Panel5, Me.Panel6, Me.Panel7, Me.Panel8})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(1.299999713897705R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(7.400000095367432R))
        Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.20000070333480835R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Nº Processo: "
        '
        'txtNumProcesso
        '
        Me.txtNumProcesso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6002004146575928R), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R))
        Me.txtNumProcesso.Name = "txtNumProcesso"
        Me.txtNumProcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1997995376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtNumProcesso.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNumProcesso.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso.Style.Font.Name = "Tahoma"
        Me.txtNumProcesso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNumProcesso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso.Value = ""
        '
        'txtSexo
        '
        Me.txtSexo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.8002004623413086R), Telerik.Reporting.Drawing.Unit.Cm(0.8000004291534424R))
        Me.txtSexo.Name = "txtSexo"
        Me.txtSexo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9997992515563965R), Telerik.Reporting.Drawing.Unit.Cm(0.49999973177909851R))
        Me.txtSexo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSexo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSexo.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSexo.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSexo.Style.Font.Name = "Tahoma"
        Me.txtSexo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSexo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSexo.Value = ""
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8000003099441528R), Telerik.Reporting.Drawing.Unit.Cm(0.8000004291534424R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Color = System.Drawing.Color.Navy
        Me.TextBox3.Style.Font.Name = "Tahoma"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Sexo:"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8000003099441528R), Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3997998237609863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Color = System.Drawing.Color.Navy
        Me.TextBox4.Style.Font.Name = "Tahoma"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Data Nascimento:"
        '
        'txtDataNascimento
        '
        Me.txtDataNascimento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R))
        Me.txtDataNascimento.Name = "txtDataNascimento"
        Me.txtDataNascimento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6052157878875732R), Telerik.Reporting.Drawing.Unit.Cm(0.49999973177909851R))
        Me.txtDataNascimento.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDataNascimento.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDataNascimento.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDataNascimento.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDataNascimento.Style.Font.Name = "Tahoma"
        Me.txtDataNascimento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDataNascimento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDataNascimento.Value = ""
        '
        'txtAnoTurmaNumOrdem123
        '
        Me.txtAnoTurmaNumOrdem123.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R))
        Me.txtAnoTurmaNumOrdem123.Name = "txtAnoTurmaNumOrdem123"
        Me.txtAnoTurmaNumOrdem123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.703974485397339R), Telerik.Reporting.Drawing.Unit.Cm(1.6999999284744263R))
        Me.txtAnoTurmaNumOrdem123.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoTurmaNumOrdem123.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoTurmaNumOrdem123.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoTurmaNumOrdem123.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoTurmaNumOrdem123.Style.Font.Name = "Tahoma"
        Me.txtAnoTurmaNumOrdem123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAnoTurmaNumOrdem123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtAnoTurmaNumOrdem123.Value = ""
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.299383640289307R), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3004164695739746R), Telerik.Reporting.Drawing.Unit.Cm(1.7000001668930054R))
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Name = "Tahoma"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox5.Value = "Turmas:"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTelefoneAluno, Me.TextBox6, Me.TextBox7, Me.txtTelemovelAluno, Me.txtEmailAluno, Me.TextBox8})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.899998664855957R), Telerik.Reporting.Drawing.Unit.Cm(0.20000070333480835R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(2.049999952316284R))
        Me.Panel2.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        '
        'txtTelefoneAluno
        '
        Me.txtTelefoneAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.10020112991333R), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R))
        Me.txtTelefoneAluno.Name = "txtTelefoneAluno"
        Me.txtTelefoneAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0995988845825195R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtTelefoneAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTelefoneAluno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTelefoneAluno.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTelefoneAluno.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTelefoneAluno.Style.Font.Name = "Tahoma"
        Me.txtTelefoneAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelefoneAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelefoneAluno.Value = ""
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19980046153068542R), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.900200605392456R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox6.Style.Color = System.Drawing.Color.Navy
        Me.TextBox6.Style.Font.Name = "Tahoma"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "N.º Telefone:"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2002025693655014R), Telerik.Reporting.Drawing.Unit.Cm(0.7999995946884155R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1997995376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox7.Style.Color = System.Drawing.Color.Navy
        Me.TextBox7.Style.Font.Name = "Tahoma"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "N.º Telemóvel: "
        '
        'txtTelemovelAluno
        '
        Me.txtTelemovelAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4002022743225098R), Telerik.Reporting.Drawing.Unit.Cm(0.7999995946884155R))
        Me.txtTelemovelAluno.Name = "txtTelemovelAluno"
        Me.txtTelemovelAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8045990467071533R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtTelemovelAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTelemovelAluno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTelemovelAluno.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTelemovelAluno.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTelemovelAluno.Style.Font.Name = "Tahoma"
        Me.txtTelemovelAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelemovelAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelemovelAluno.Value = ""
        '
        'txtEmailAluno
        '
        Me.txtEmailAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3004018068313599R), Telerik.Reporting.Drawing.Unit.Cm(1.3999992609024048R))
        Me.txtEmailAluno.Name = "txtEmailAluno"
        Me.txtEmailAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9043993949890137R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtEmailAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtEmailAluno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtEmailAluno.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtEmailAluno.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtEmailAluno.Style.Font.Name = "Tahoma"
        Me.txtEmailAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailAluno.Value = ""
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2041606605052948R), Telerik.Reporting.Drawing.Unit.Cm(1.3999992609024048R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0960410833358765R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Name = "Tahoma"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "E-mail: "
        '
        'Panel3
        '
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.txtTipoIdent, Me.txtNumIdent, Me.TextBox11, Me.TextBox12, Me.txtValidadeBI, Me.txtNaturalidadeAluno, Me.TextBox15, Me.TextBox16, Me.NacionalidaeAluno})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R), Telerik.Reporting.Drawing.Unit.Cm(2.4000003337860107R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.46999979019165R), Telerik.Reporting.Drawing.Unit.Cm(4.78000020980835R))
        Me.Panel3.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.900200605392456R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox2.Style.Font.Name = "Tahoma"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "Tipo  Identif.:  "
        '
        'txtTipoIdent
        '
        Me.txtTipoIdent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20040059089660645R), Telerik.Reporting.Drawing.Unit.Cm(0.7002003192901611R))
        Me.txtTipoIdent.Name = "txtTipoIdent"
        Me.txtTipoIdent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.199598789215088R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtTipoIdent.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTipoIdent.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTipoIdent.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTipoIdent.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtTipoIdent.Style.Font.Name = "Tahoma"
        Me.txtTipoIdent.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTipoIdent.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTipoIdent.Value = ""
        '
        'txtNumIdent
        '
        Me.txtNumIdent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8001999855041504R), Telerik.Reporting.Drawing.Unit.Cm(1.299999713897705R))
        Me.txtNumIdent.Name = "txtNumIdent"
        Me.txtNumIdent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.599799871444702R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtNumIdent.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNumIdent.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtNumIdent.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtNumIdent.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtNumIdent.Style.Font.Name = "Tahoma"
        Me.txtNumIdent.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNumIdent.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumIdent.Value = ""
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20040039718151093R), Telerik.Reporting.Drawing.Unit.Cm(1.299999713897705R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5995992422103882R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.Font.Name = "Tahoma"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "Nº Identif.: "
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R), Telerik.Reporting.Drawing.Unit.Cm(1.914182186126709R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5995992422103882R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox12.Style.Color = System.Drawing.Color.Navy
        Me.TextBox12.Style.Font.Name = "Tahoma"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "Validade: "
        '
        'txtValidadeBI
        '
        Me.txtValidadeBI.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7997984886169434R), Telerik.Reporting.Drawing.Unit.Cm(1.914182186126709R))
        Me.txtValidadeBI.Name = "txtValidadeBI"
        Me.txtValidadeBI.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.599799871444702R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtValidadeBI.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtValidadeBI.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtValidadeBI.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtValidadeBI.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtValidadeBI.Style.Font.Name = "Tahoma"
        Me.txtValidadeBI.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtValidadeBI.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtValidadeBI.Value = ""
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
End Class
